Namespace ZALTETOR
Partial Class frmMovimentacao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tabControl = New System.Windows.Forms.TabControl
        Me.tabDadosPessoais = New System.Windows.Forms.TabPage
        Me.txtCodigo = New System.Windows.Forms.TextBox
        Me.VelnenixPADataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigoTitular = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.codigoDependente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VelnenixPABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalleRo = New ZALTETOR.jalleRo
        Me.txtCep = New System.Windows.Forms.MaskedTextBox
        Me.txtDataNasc = New System.Windows.Forms.MaskedTextBox
        Me.txtCPF = New System.Windows.Forms.MaskedTextBox
        Me.cbxSexo = New System.Windows.Forms.ComboBox
        Me.txtRG = New System.Windows.Forms.MaskedTextBox
        Me.txtDataAdm = New System.Windows.Forms.MaskedTextBox
        Me.txtPIS = New System.Windows.Forms.TextBox
        Me.cbxEstadoCivil = New System.Windows.Forms.ComboBox
        Me.TabEstadoCivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalleRoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbxParentesco = New System.Windows.Forms.ComboBox
        Me.TabGrauParentescoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbxTipoMov = New System.Windows.Forms.ComboBox
        Me.TabTipoMovimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbxTipoContr = New System.Windows.Forms.ComboBox
        Me.TabTipoContratacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbxPlano = New System.Windows.Forms.ComboBox
        Me.TabPlanoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtNomeMae = New System.Windows.Forms.TextBox
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.txtMatricula = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cbxCodEmpresa = New System.Windows.Forms.ComboBox
        Me.TabEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label19 = New System.Windows.Forms.Label
        Me.tabComplemento = New System.Windows.Forms.TabPage
        Me.txtDataIncl = New System.Windows.Forms.MaskedTextBox
        Me.txtDataDem = New System.Windows.Forms.MaskedTextBox
        Me.txtTelResidencial = New System.Windows.Forms.MaskedTextBox
        Me.txtTelComer = New System.Windows.Forms.MaskedTextBox
        Me.txtDataExclusao = New System.Windows.Forms.MaskedTextBox
        Me.txtDataCasamento = New System.Windows.Forms.MaskedTextBox
        Me.txtDataUltPromocao = New System.Windows.Forms.MaskedTextBox
        Me.txtContaCorrente = New System.Windows.Forms.TextBox
        Me.txtDigitoConta = New System.Windows.Forms.TextBox
        Me.cbxUP = New System.Windows.Forms.ComboBox
        Me.TabUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbxDepartamento = New System.Windows.Forms.ComboBox
        Me.TabDepartamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtBanco = New System.Windows.Forms.TextBox
        Me.txtAgencia = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtCodSalarial = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.cbxSecao = New System.Windows.Forms.ComboBox
        Me.txtCarteirinha = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.tabEndereco = New System.Windows.Forms.TabPage
        Me.txtCepResid = New System.Windows.Forms.MaskedTextBox
        Me.txtCidade = New System.Windows.Forms.TextBox
        Me.txtComplemento = New System.Windows.Forms.TextBox
        Me.cbxEstado = New System.Windows.Forms.ComboBox
        Me.TabUFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBairro = New System.Windows.Forms.TextBox
        Me.txtNumero = New System.Windows.Forms.TextBox
        Me.txtEndereco = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.tabOdonto = New System.Windows.Forms.TabPage
        Me.cbxCarenciaMedial = New System.Windows.Forms.ComboBox
        Me.cbxCarenciaENova = New System.Windows.Forms.ComboBox
        Me.cbxPlanoNova = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.btnSai = New System.Windows.Forms.Button
        Me.btnExcluir = New System.Windows.Forms.Button
        Me.btnAddDep = New System.Windows.Forms.Button
        Me.btnGra = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabEmpresaTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabEmpresaTableAdapter
        Me.TabTipoMovimentoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabTipoMovimentoTableAdapter
        Me.TabGrauParentescoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabGrauParentescoTableAdapter
        Me.TabEstadoCivilTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabEstadoCivilTableAdapter
        Me.TabTipoContratacaoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabTipoContratacaoTableAdapter
        Me.TabPlanoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabPlanoTableAdapter
        Me.TabUPTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabUPTableAdapter
        Me.TabDepartamentoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabDepartamentoTableAdapter
        Me.TabUFTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabUFTableAdapter
        Me.TabUFBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.VelnenixPATableAdapter = New ZALTETOR.jalleRoTableAdapters.velnenixPATableAdapter
        Me.btnAddBen = New System.Windows.Forms.Button
        Me.tabControl.SuspendLayout()
        Me.tabDadosPessoais.SuspendLayout()
        CType(Me.VelnenixPADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VelnenixPABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalleRo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabEstadoCivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalleRoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabGrauParentescoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTipoMovimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTipoContratacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPlanoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabComplemento.SuspendLayout()
        CType(Me.TabUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDepartamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEndereco.SuspendLayout()
        CType(Me.TabUFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOdonto.SuspendLayout()
        CType(Me.TabUFBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabControl
        '
        Me.tabControl.Controls.Add(Me.tabDadosPessoais)
        Me.tabControl.Controls.Add(Me.tabComplemento)
        Me.tabControl.Controls.Add(Me.tabEndereco)
        Me.tabControl.Controls.Add(Me.tabOdonto)
        Me.tabControl.Location = New System.Drawing.Point(12, 58)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(632, 432)
        Me.tabControl.TabIndex = 0
        '
        'tabDadosPessoais
        '
        Me.tabDadosPessoais.AutoScroll = True
        Me.tabDadosPessoais.Controls.Add(Me.txtCodigo)
        Me.tabDadosPessoais.Controls.Add(Me.VelnenixPADataGridView)
        Me.tabDadosPessoais.Controls.Add(Me.txtCep)
        Me.tabDadosPessoais.Controls.Add(Me.txtDataNasc)
        Me.tabDadosPessoais.Controls.Add(Me.txtCPF)
        Me.tabDadosPessoais.Controls.Add(Me.cbxSexo)
        Me.tabDadosPessoais.Controls.Add(Me.txtRG)
        Me.tabDadosPessoais.Controls.Add(Me.txtDataAdm)
        Me.tabDadosPessoais.Controls.Add(Me.txtPIS)
        Me.tabDadosPessoais.Controls.Add(Me.cbxEstadoCivil)
        Me.tabDadosPessoais.Controls.Add(Me.cbxParentesco)
        Me.tabDadosPessoais.Controls.Add(Me.cbxTipoMov)
        Me.tabDadosPessoais.Controls.Add(Me.Label8)
        Me.tabDadosPessoais.Controls.Add(Me.Label7)
        Me.tabDadosPessoais.Controls.Add(Me.Label6)
        Me.tabDadosPessoais.Controls.Add(Me.Label5)
        Me.tabDadosPessoais.Controls.Add(Me.Label4)
        Me.tabDadosPessoais.Controls.Add(Me.Label3)
        Me.tabDadosPessoais.Controls.Add(Me.Label2)
        Me.tabDadosPessoais.Controls.Add(Me.cbxTipoContr)
        Me.tabDadosPessoais.Controls.Add(Me.cbxPlano)
        Me.tabDadosPessoais.Controls.Add(Me.txtNomeMae)
        Me.tabDadosPessoais.Controls.Add(Me.txtNome)
        Me.tabDadosPessoais.Controls.Add(Me.txtMatricula)
        Me.tabDadosPessoais.Controls.Add(Me.Label11)
        Me.tabDadosPessoais.Controls.Add(Me.Label12)
        Me.tabDadosPessoais.Controls.Add(Me.Label13)
        Me.tabDadosPessoais.Controls.Add(Me.Label14)
        Me.tabDadosPessoais.Controls.Add(Me.Label15)
        Me.tabDadosPessoais.Controls.Add(Me.Label16)
        Me.tabDadosPessoais.Controls.Add(Me.Label17)
        Me.tabDadosPessoais.Controls.Add(Me.Label18)
        Me.tabDadosPessoais.Controls.Add(Me.cbxCodEmpresa)
        Me.tabDadosPessoais.Controls.Add(Me.Label19)
        Me.tabDadosPessoais.Location = New System.Drawing.Point(4, 22)
        Me.tabDadosPessoais.Name = "tabDadosPessoais"
        Me.tabDadosPessoais.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDadosPessoais.Size = New System.Drawing.Size(624, 406)
        Me.tabDadosPessoais.TabIndex = 1
        Me.tabDadosPessoais.Text = "Dados Pessoais"
        Me.tabDadosPessoais.UseVisualStyleBackColor = True
        '
        'txtCodigo
        '
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(293, 15)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(28, 20)
        Me.txtCodigo.TabIndex = 76
        '
        'VelnenixPADataGridView
        '
        Me.VelnenixPADataGridView.AllowUserToAddRows = False
        Me.VelnenixPADataGridView.AllowUserToDeleteRows = False
        Me.VelnenixPADataGridView.AutoGenerateColumns = False
        Me.VelnenixPADataGridView.BackgroundColor = System.Drawing.Color.White
        Me.VelnenixPADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.codigoTitular, Me.codigoDependente, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75})
        Me.VelnenixPADataGridView.DataSource = Me.VelnenixPABindingSource
        Me.VelnenixPADataGridView.Location = New System.Drawing.Point(16, 253)
        Me.VelnenixPADataGridView.Name = "VelnenixPADataGridView"
        Me.VelnenixPADataGridView.ReadOnly = True
        Me.VelnenixPADataGridView.Size = New System.Drawing.Size(588, 147)
        Me.VelnenixPADataGridView.TabIndex = 75
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "codigo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "nome"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Nome"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'codigoTitular
        '
        Me.codigoTitular.DataPropertyName = "codigoTitular"
        Me.codigoTitular.HeaderText = "Matrícula"
        Me.codigoTitular.Name = "codigoTitular"
        Me.codigoTitular.ReadOnly = True
        Me.codigoTitular.Visible = False
        '
        'codigoDependente
        '
        Me.codigoDependente.DataPropertyName = "codigoDependente"
        Me.codigoDependente.HeaderText = "Tipo"
        Me.codigoDependente.Name = "codigoDependente"
        Me.codigoDependente.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "codigoPlano"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Plano"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "dataNascimento"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Data de Nascimento"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "versao"
        Me.DataGridViewTextBoxColumn2.HeaderText = "versao"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "tipoServico"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tipo de Serviço"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "tipoOperacao"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Movimentação"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tipoIDUB"
        Me.DataGridViewTextBoxColumn5.HeaderText = "tipoIDUB"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "codigoIDUB"
        Me.DataGridViewTextBoxColumn6.HeaderText = "codigoIDUB"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "codigoEmpresa"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Empresa"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "dataValidade"
        Me.DataGridViewTextBoxColumn12.HeaderText = "dataValidade"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "dataAdmissao"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Data de Admissao"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "sexo"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Sexo"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "estadoCivil"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Estado Civil"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "secaoChapa"
        Me.DataGridViewTextBoxColumn16.HeaderText = "secaoChapa"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "carteiraProfissional"
        Me.DataGridViewTextBoxColumn17.HeaderText = "carteiraProfissional"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "serie"
        Me.DataGridViewTextBoxColumn18.HeaderText = "serie"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "rg"
        Me.DataGridViewTextBoxColumn19.HeaderText = "RG"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "cartaoNS"
        Me.DataGridViewTextBoxColumn20.HeaderText = "cartaoNS"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "pis"
        Me.DataGridViewTextBoxColumn21.HeaderText = "PIS/PASEP"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "cpf"
        Me.DataGridViewTextBoxColumn22.HeaderText = "CPF"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "nomeMae"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Nome da Mae"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "coleta"
        Me.DataGridViewTextBoxColumn24.HeaderText = "coleta"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "resgate"
        Me.DataGridViewTextBoxColumn25.HeaderText = "resgate"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "remissao"
        Me.DataGridViewTextBoxColumn26.HeaderText = "remissao"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "acidenteTrabalho"
        Me.DataGridViewTextBoxColumn27.HeaderText = "acidenteTrabalho"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "logradouroResidencial"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Endereço Res"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "numeroResidencial"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Nº Res"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "complementoResidencial"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Complemento Res"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "bairroResidencial"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Bairro Res"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "cidadeResidencial"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Cidade Res"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "ufResidencial"
        Me.DataGridViewTextBoxColumn33.HeaderText = "UF Res"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "cepResidencial"
        Me.DataGridViewTextBoxColumn34.HeaderText = "CEP Res"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "dddResidencial"
        Me.DataGridViewTextBoxColumn35.HeaderText = "DDD Res"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "foneResidencial"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Telefone Res"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "ramalResidencial"
        Me.DataGridViewTextBoxColumn37.HeaderText = "ramalResidencial"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "faxResidencial"
        Me.DataGridViewTextBoxColumn38.HeaderText = "faxResidencial"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "logradouroComercial"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Endereço Com"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "numeroComercial"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Nº Com"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "complementoComercial"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Complemento Com"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "bairroComercial"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Bairro Com"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "cidadeComercial"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Cidade Com"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "ufComercial"
        Me.DataGridViewTextBoxColumn44.HeaderText = "UF Com"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "cepComercial"
        Me.DataGridViewTextBoxColumn45.HeaderText = "CEP Com"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "dddComercial"
        Me.DataGridViewTextBoxColumn46.HeaderText = "DDD Com"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "foneComercial"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Telefone Com"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "ramalComercial"
        Me.DataGridViewTextBoxColumn48.HeaderText = "ramalComercial"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "faxComercial"
        Me.DataGridViewTextBoxColumn49.HeaderText = "faxComercial"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "novoCodigoIdentificacao"
        Me.DataGridViewTextBoxColumn50.HeaderText = "novoCodigoIdentificacao"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Visible = False
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "tipoFuncionario"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Tipo de Contratação"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "dataDemissao"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Data da Demissao"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "vigenciaInicial"
        Me.DataGridViewTextBoxColumn53.HeaderText = "vigenciaInicial"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "usoEmpresa"
        Me.DataGridViewTextBoxColumn54.HeaderText = "usoEmpresa"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "nomePai"
        Me.DataGridViewTextBoxColumn55.HeaderText = "nomePai"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Visible = False
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "escolaridade"
        Me.DataGridViewTextBoxColumn56.HeaderText = "escolaridade"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Visible = False
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "raca"
        Me.DataGridViewTextBoxColumn57.HeaderText = "raca"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "codigoDepartamento"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Departamento"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "codigoSecao"
        Me.DataGridViewTextBoxColumn59.HeaderText = "codigoSecao"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "codigoUP"
        Me.DataGridViewTextBoxColumn60.HeaderText = "UP"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "siglaOrgaoEmissor"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Orgao Emissor"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "ufRG"
        Me.DataGridViewTextBoxColumn62.HeaderText = "UF RG"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "dataExpedicaoRG"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Data Expedição RG"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "codigoBanco"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Nº do Banco"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "codigoAgencia"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Nº da Agencia"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "numeroContaCorrente"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Nº Conta Corrente"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "digitoContaCorrente"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Dígito Conta Corrente"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "cepAtendimento"
        Me.DataGridViewTextBoxColumn68.HeaderText = "CEP de Atendimento"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "valorPlano"
        Me.DataGridViewTextBoxColumn69.HeaderText = "valorPlano"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        Me.DataGridViewTextBoxColumn69.Visible = False
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "codigoBancoDebAut"
        Me.DataGridViewTextBoxColumn70.HeaderText = "codigoBancoDebAut"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        Me.DataGridViewTextBoxColumn70.Visible = False
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "codigoAgenciaDebAut"
        Me.DataGridViewTextBoxColumn71.HeaderText = "codigoAgenciaDebAut"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        Me.DataGridViewTextBoxColumn71.Visible = False
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "digitoAgenciaDebAut"
        Me.DataGridViewTextBoxColumn72.HeaderText = "digitoAgenciaDebAut"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        Me.DataGridViewTextBoxColumn72.Visible = False
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "numeroContaCorrenteDebAut"
        Me.DataGridViewTextBoxColumn73.HeaderText = "numeroContaCorrenteDebAut"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        Me.DataGridViewTextBoxColumn73.Visible = False
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "digitoContaCorrenteDebAut"
        Me.DataGridViewTextBoxColumn74.HeaderText = "digitoContaCorrenteDebAut"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        Me.DataGridViewTextBoxColumn74.Visible = False
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "registroCartorio"
        Me.DataGridViewTextBoxColumn75.HeaderText = "registroCartorio"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        Me.DataGridViewTextBoxColumn75.Visible = False
        '
        'VelnenixPABindingSource
        '
        Me.VelnenixPABindingSource.DataMember = "velnenixPA"
        Me.VelnenixPABindingSource.DataSource = Me.JalleRo
        '
        'JalleRo
        '
        Me.JalleRo.DataSetName = "jalleRo"
        Me.JalleRo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtCep
        '
        Me.txtCep.Location = New System.Drawing.Point(449, 174)
        Me.txtCep.Mask = "00000-000"
        Me.txtCep.Name = "txtCep"
        Me.txtCep.Size = New System.Drawing.Size(155, 20)
        Me.txtCep.TabIndex = 13
        '
        'txtDataNasc
        '
        Me.txtDataNasc.Location = New System.Drawing.Point(436, 147)
        Me.txtDataNasc.Mask = "00/00/0000"
        Me.txtDataNasc.Name = "txtDataNasc"
        Me.txtDataNasc.Size = New System.Drawing.Size(168, 20)
        Me.txtDataNasc.TabIndex = 11
        Me.txtDataNasc.ValidatingType = GetType(Date)
        '
        'txtCPF
        '
        Me.txtCPF.Location = New System.Drawing.Point(409, 121)
        Me.txtCPF.Mask = "000,000,000-00"
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(195, 20)
        Me.txtCPF.TabIndex = 9
        '
        'cbxSexo
        '
        Me.cbxSexo.FormattingEnabled = True
        Me.cbxSexo.Items.AddRange(New Object() {"FEMININO", "MASCULINO"})
        Me.cbxSexo.Location = New System.Drawing.Point(136, 94)
        Me.cbxSexo.Name = "cbxSexo"
        Me.cbxSexo.Size = New System.Drawing.Size(130, 21)
        Me.cbxSexo.Sorted = True
        Me.cbxSexo.TabIndex = 6
        '
        'txtRG
        '
        Me.txtRG.Location = New System.Drawing.Point(136, 121)
        Me.txtRG.Mask = "AAAAAAAAA"
        Me.txtRG.Name = "txtRG"
        Me.txtRG.Size = New System.Drawing.Size(130, 20)
        Me.txtRG.TabIndex = 8
        '
        'txtDataAdm
        '
        Me.txtDataAdm.Location = New System.Drawing.Point(136, 174)
        Me.txtDataAdm.Mask = "00/00/0000"
        Me.txtDataAdm.Name = "txtDataAdm"
        Me.txtDataAdm.Size = New System.Drawing.Size(130, 20)
        Me.txtDataAdm.TabIndex = 12
        Me.txtDataAdm.ValidatingType = GetType(Date)
        '
        'txtPIS
        '
        Me.txtPIS.Location = New System.Drawing.Point(411, 226)
        Me.txtPIS.Name = "txtPIS"
        Me.txtPIS.Size = New System.Drawing.Size(193, 20)
        Me.txtPIS.TabIndex = 16
        '
        'cbxEstadoCivil
        '
        Me.cbxEstadoCivil.DataSource = Me.TabEstadoCivilBindingSource
        Me.cbxEstadoCivil.DisplayMember = "EstadoCivil"
        Me.cbxEstadoCivil.FormattingEnabled = True
        Me.cbxEstadoCivil.Location = New System.Drawing.Point(409, 94)
        Me.cbxEstadoCivil.Name = "cbxEstadoCivil"
        Me.cbxEstadoCivil.Size = New System.Drawing.Size(195, 21)
        Me.cbxEstadoCivil.TabIndex = 7
        '
        'TabEstadoCivilBindingSource
        '
        Me.TabEstadoCivilBindingSource.DataMember = "tabEstadoCivil"
        Me.TabEstadoCivilBindingSource.DataSource = Me.JalleRo
        '
        'JalleRoBindingSource
        '
        Me.JalleRoBindingSource.DataSource = Me.JalleRo
        Me.JalleRoBindingSource.Position = 0
        '
        'cbxParentesco
        '
        Me.cbxParentesco.DataSource = Me.TabGrauParentescoBindingSource
        Me.cbxParentesco.DisplayMember = "GrauParentesco"
        Me.cbxParentesco.FormattingEnabled = True
        Me.cbxParentesco.Location = New System.Drawing.Point(436, 42)
        Me.cbxParentesco.Name = "cbxParentesco"
        Me.cbxParentesco.Size = New System.Drawing.Size(168, 21)
        Me.cbxParentesco.TabIndex = 4
        '
        'TabGrauParentescoBindingSource
        '
        Me.TabGrauParentescoBindingSource.DataMember = "tabGrauParentesco"
        Me.TabGrauParentescoBindingSource.DataSource = Me.JalleRo
        '
        'cbxTipoMov
        '
        Me.cbxTipoMov.DataSource = Me.TabTipoMovimentoBindingSource
        Me.cbxTipoMov.DisplayMember = "TipoMovimento"
        Me.cbxTipoMov.FormattingEnabled = True
        Me.cbxTipoMov.Location = New System.Drawing.Point(460, 15)
        Me.cbxTipoMov.Name = "cbxTipoMov"
        Me.cbxTipoMov.Size = New System.Drawing.Size(144, 21)
        Me.cbxTipoMov.TabIndex = 2
        '
        'TabTipoMovimentoBindingSource
        '
        Me.TabTipoMovimentoBindingSource.DataMember = "tabTipoMovimento"
        Me.TabTipoMovimentoBindingSource.DataSource = Me.JalleRo
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(341, 229)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 13)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "PIS/PASEP"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(340, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 13)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Cep de Atendimento"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(341, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Data Nascimento"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(340, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "CPF"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(341, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Estado Civil"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(341, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Grau de Parent."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(341, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Tipo de Movimentação"
        '
        'cbxTipoContr
        '
        Me.cbxTipoContr.DataSource = Me.TabTipoContratacaoBindingSource
        Me.cbxTipoContr.DisplayMember = "TipoContratacao"
        Me.cbxTipoContr.FormattingEnabled = True
        Me.cbxTipoContr.Location = New System.Drawing.Point(136, 226)
        Me.cbxTipoContr.Name = "cbxTipoContr"
        Me.cbxTipoContr.Size = New System.Drawing.Size(130, 21)
        Me.cbxTipoContr.TabIndex = 15
        '
        'TabTipoContratacaoBindingSource
        '
        Me.TabTipoContratacaoBindingSource.DataMember = "tabTipoContratacao"
        Me.TabTipoContratacaoBindingSource.DataSource = Me.JalleRo
        '
        'cbxPlano
        '
        Me.cbxPlano.DataSource = Me.TabPlanoBindingSource
        Me.cbxPlano.DisplayMember = "Plano"
        Me.cbxPlano.FormattingEnabled = True
        Me.cbxPlano.Location = New System.Drawing.Point(136, 147)
        Me.cbxPlano.Name = "cbxPlano"
        Me.cbxPlano.Size = New System.Drawing.Size(130, 21)
        Me.cbxPlano.TabIndex = 10
        '
        'TabPlanoBindingSource
        '
        Me.TabPlanoBindingSource.DataMember = "tabPlano"
        Me.TabPlanoBindingSource.DataSource = Me.JalleRo
        '
        'txtNomeMae
        '
        Me.txtNomeMae.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNomeMae.Location = New System.Drawing.Point(136, 200)
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New System.Drawing.Size(468, 20)
        Me.txtNomeMae.TabIndex = 14
        '
        'txtNome
        '
        Me.txtNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.Location = New System.Drawing.Point(136, 68)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(468, 20)
        Me.txtNome.TabIndex = 5
        '
        'txtMatricula
        '
        Me.txtMatricula.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMatricula.Location = New System.Drawing.Point(136, 42)
        Me.txtMatricula.Name = "txtMatricula"
        Me.txtMatricula.Size = New System.Drawing.Size(130, 20)
        Me.txtMatricula.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 229)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "Tipo de Contratação"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 203)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "Nome da Mãe"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 177)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Data Admissão"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "Plano"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 124)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "RG"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Sexo"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "Nome"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(114, 13)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Nº Matricula Funcional"
        '
        'cbxCodEmpresa
        '
        Me.cbxCodEmpresa.DataSource = Me.TabEmpresaBindingSource
        Me.cbxCodEmpresa.DisplayMember = "Empresa"
        Me.cbxCodEmpresa.FormattingEnabled = True
        Me.cbxCodEmpresa.Location = New System.Drawing.Point(136, 15)
        Me.cbxCodEmpresa.Name = "cbxCodEmpresa"
        Me.cbxCodEmpresa.Size = New System.Drawing.Size(130, 21)
        Me.cbxCodEmpresa.TabIndex = 1
        '
        'TabEmpresaBindingSource
        '
        Me.TabEmpresaBindingSource.DataMember = "tabEmpresa"
        Me.TabEmpresaBindingSource.DataSource = Me.JalleRo
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "Código Empresa"
        '
        'tabComplemento
        '
        Me.tabComplemento.Controls.Add(Me.txtDataIncl)
        Me.tabComplemento.Controls.Add(Me.txtDataDem)
        Me.tabComplemento.Controls.Add(Me.txtTelResidencial)
        Me.tabComplemento.Controls.Add(Me.txtTelComer)
        Me.tabComplemento.Controls.Add(Me.txtDataExclusao)
        Me.tabComplemento.Controls.Add(Me.txtDataCasamento)
        Me.tabComplemento.Controls.Add(Me.txtDataUltPromocao)
        Me.tabComplemento.Controls.Add(Me.txtContaCorrente)
        Me.tabComplemento.Controls.Add(Me.txtDigitoConta)
        Me.tabComplemento.Controls.Add(Me.cbxUP)
        Me.tabComplemento.Controls.Add(Me.cbxDepartamento)
        Me.tabComplemento.Controls.Add(Me.Label34)
        Me.tabComplemento.Controls.Add(Me.Label33)
        Me.tabComplemento.Controls.Add(Me.txtBanco)
        Me.tabComplemento.Controls.Add(Me.txtAgencia)
        Me.tabComplemento.Controls.Add(Me.Label28)
        Me.tabComplemento.Controls.Add(Me.txtCodSalarial)
        Me.tabComplemento.Controls.Add(Me.Label30)
        Me.tabComplemento.Controls.Add(Me.Label31)
        Me.tabComplemento.Controls.Add(Me.Label32)
        Me.tabComplemento.Controls.Add(Me.Label27)
        Me.tabComplemento.Controls.Add(Me.Label9)
        Me.tabComplemento.Controls.Add(Me.Label10)
        Me.tabComplemento.Controls.Add(Me.Label20)
        Me.tabComplemento.Controls.Add(Me.Label21)
        Me.tabComplemento.Controls.Add(Me.cbxSecao)
        Me.tabComplemento.Controls.Add(Me.txtCarteirinha)
        Me.tabComplemento.Controls.Add(Me.Label22)
        Me.tabComplemento.Controls.Add(Me.Label23)
        Me.tabComplemento.Controls.Add(Me.Label24)
        Me.tabComplemento.Controls.Add(Me.Label25)
        Me.tabComplemento.Controls.Add(Me.Label26)
        Me.tabComplemento.Location = New System.Drawing.Point(4, 22)
        Me.tabComplemento.Name = "tabComplemento"
        Me.tabComplemento.Size = New System.Drawing.Size(624, 406)
        Me.tabComplemento.TabIndex = 2
        Me.tabComplemento.Text = "Complemento"
        Me.tabComplemento.UseVisualStyleBackColor = True
        '
        'txtDataIncl
        '
        Me.txtDataIncl.Location = New System.Drawing.Point(101, 65)
        Me.txtDataIncl.Mask = "00/00/0000"
        Me.txtDataIncl.Name = "txtDataIncl"
        Me.txtDataIncl.Size = New System.Drawing.Size(156, 20)
        Me.txtDataIncl.TabIndex = 21
        Me.txtDataIncl.ValidatingType = GetType(Date)
        '
        'txtDataDem
        '
        Me.txtDataDem.Location = New System.Drawing.Point(101, 39)
        Me.txtDataDem.Mask = "00/00/0000"
        Me.txtDataDem.Name = "txtDataDem"
        Me.txtDataDem.Size = New System.Drawing.Size(156, 20)
        Me.txtDataDem.TabIndex = 19
        Me.txtDataDem.ValidatingType = GetType(Date)
        '
        'txtTelResidencial
        '
        Me.txtTelResidencial.Location = New System.Drawing.Point(412, 144)
        Me.txtTelResidencial.Mask = "(00) 0000-0000"
        Me.txtTelResidencial.Name = "txtTelResidencial"
        Me.txtTelResidencial.Size = New System.Drawing.Size(157, 20)
        Me.txtTelResidencial.TabIndex = 28
        '
        'txtTelComer
        '
        Me.txtTelComer.Location = New System.Drawing.Point(101, 144)
        Me.txtTelComer.Mask = "(00) 0000-0000"
        Me.txtTelComer.Name = "txtTelComer"
        Me.txtTelComer.Size = New System.Drawing.Size(156, 20)
        Me.txtTelComer.TabIndex = 27
        '
        'txtDataExclusao
        '
        Me.txtDataExclusao.Location = New System.Drawing.Point(413, 65)
        Me.txtDataExclusao.Mask = "00/00/0000"
        Me.txtDataExclusao.Name = "txtDataExclusao"
        Me.txtDataExclusao.Size = New System.Drawing.Size(156, 20)
        Me.txtDataExclusao.TabIndex = 22
        Me.txtDataExclusao.ValidatingType = GetType(Date)
        '
        'txtDataCasamento
        '
        Me.txtDataCasamento.Location = New System.Drawing.Point(412, 39)
        Me.txtDataCasamento.Mask = "00/00/0000"
        Me.txtDataCasamento.Name = "txtDataCasamento"
        Me.txtDataCasamento.Size = New System.Drawing.Size(157, 20)
        Me.txtDataCasamento.TabIndex = 20
        Me.txtDataCasamento.ValidatingType = GetType(Date)
        '
        'txtDataUltPromocao
        '
        Me.txtDataUltPromocao.Location = New System.Drawing.Point(413, 13)
        Me.txtDataUltPromocao.Mask = "00/00/0000"
        Me.txtDataUltPromocao.Name = "txtDataUltPromocao"
        Me.txtDataUltPromocao.Size = New System.Drawing.Size(156, 20)
        Me.txtDataUltPromocao.TabIndex = 18
        Me.txtDataUltPromocao.ValidatingType = GetType(Date)
        '
        'txtContaCorrente
        '
        Me.txtContaCorrente.Location = New System.Drawing.Point(354, 198)
        Me.txtContaCorrente.Name = "txtContaCorrente"
        Me.txtContaCorrente.Size = New System.Drawing.Size(100, 20)
        Me.txtContaCorrente.TabIndex = 31
        '
        'txtDigitoConta
        '
        Me.txtDigitoConta.Location = New System.Drawing.Point(543, 197)
        Me.txtDigitoConta.Name = "txtDigitoConta"
        Me.txtDigitoConta.Size = New System.Drawing.Size(26, 20)
        Me.txtDigitoConta.TabIndex = 32
        '
        'cbxUP
        '
        Me.cbxUP.DataSource = Me.TabUPBindingSource
        Me.cbxUP.DisplayMember = "UP"
        Me.cbxUP.FormattingEnabled = True
        Me.cbxUP.Location = New System.Drawing.Point(101, 91)
        Me.cbxUP.Name = "cbxUP"
        Me.cbxUP.Size = New System.Drawing.Size(156, 21)
        Me.cbxUP.TabIndex = 23
        '
        'TabUPBindingSource
        '
        Me.TabUPBindingSource.DataMember = "tabUP"
        Me.TabUPBindingSource.DataSource = Me.JalleRo
        '
        'cbxDepartamento
        '
        Me.cbxDepartamento.DataSource = Me.TabDepartamentoBindingSource
        Me.cbxDepartamento.DisplayMember = "Departamento"
        Me.cbxDepartamento.FormattingEnabled = True
        Me.cbxDepartamento.Location = New System.Drawing.Point(412, 91)
        Me.cbxDepartamento.Name = "cbxDepartamento"
        Me.cbxDepartamento.Size = New System.Drawing.Size(157, 21)
        Me.cbxDepartamento.TabIndex = 24
        '
        'TabDepartamentoBindingSource
        '
        Me.TabDepartamentoBindingSource.DataMember = "tabDepartamento"
        Me.TabDepartamentoBindingSource.DataSource = Me.JalleRo
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(472, 200)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 13)
        Me.Label34.TabIndex = 116
        Me.Label34.Text = "Digito Conta"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(133, 201)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(46, 13)
        Me.Label33.TabIndex = 115
        Me.Label33.Text = "Agencia"
        '
        'txtBanco
        '
        Me.txtBanco.Location = New System.Drawing.Point(59, 197)
        Me.txtBanco.Name = "txtBanco"
        Me.txtBanco.Size = New System.Drawing.Size(59, 20)
        Me.txtBanco.TabIndex = 29
        '
        'txtAgencia
        '
        Me.txtAgencia.Location = New System.Drawing.Point(185, 197)
        Me.txtAgencia.Name = "txtAgencia"
        Me.txtAgencia.Size = New System.Drawing.Size(56, 20)
        Me.txtAgencia.TabIndex = 30
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 201)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 112
        Me.Label28.Text = "Banco"
        '
        'txtCodSalarial
        '
        Me.txtCodSalarial.Location = New System.Drawing.Point(412, 118)
        Me.txtCodSalarial.Name = "txtCodSalarial"
        Me.txtCodSalarial.Size = New System.Drawing.Size(157, 20)
        Me.txtCodSalarial.TabIndex = 26
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(266, 201)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(78, 13)
        Me.Label30.TabIndex = 108
        Me.Label30.Text = "Conta Corrente"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(13, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 107
        Me.Label31.Text = "Tel. Comercial"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(292, 121)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "Cód. Salarial"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(292, 94)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 13)
        Me.Label27.TabIndex = 105
        Me.Label27.Text = "Departamento"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(292, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "Tel. Residencial"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(292, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 98
        Me.Label10.Text = "Data Exclusão"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(292, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 97
        Me.Label20.Text = "Data Casamento"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(292, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(113, 13)
        Me.Label21.TabIndex = 96
        Me.Label21.Text = "Data Última Promoção"
        '
        'cbxSecao
        '
        Me.cbxSecao.FormattingEnabled = True
        Me.cbxSecao.Location = New System.Drawing.Point(101, 118)
        Me.cbxSecao.Name = "cbxSecao"
        Me.cbxSecao.Size = New System.Drawing.Size(156, 21)
        Me.cbxSecao.TabIndex = 25
        '
        'txtCarteirinha
        '
        Me.txtCarteirinha.Location = New System.Drawing.Point(101, 13)
        Me.txtCarteirinha.Name = "txtCarteirinha"
        Me.txtCarteirinha.Size = New System.Drawing.Size(156, 20)
        Me.txtCarteirinha.TabIndex = 17
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 13)
        Me.Label22.TabIndex = 92
        Me.Label22.Text = "Seção"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(14, 94)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 13)
        Me.Label23.TabIndex = 91
        Me.Label23.Text = "UP"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(14, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(73, 13)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "Data Inclusão"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(14, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 89
        Me.Label25.Text = "Data Demissão"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(13, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 13)
        Me.Label26.TabIndex = 88
        Me.Label26.Text = "Carteirinha"
        '
        'tabEndereco
        '
        Me.tabEndereco.Controls.Add(Me.txtCepResid)
        Me.tabEndereco.Controls.Add(Me.txtCidade)
        Me.tabEndereco.Controls.Add(Me.txtComplemento)
        Me.tabEndereco.Controls.Add(Me.cbxEstado)
        Me.tabEndereco.Controls.Add(Me.txtBairro)
        Me.tabEndereco.Controls.Add(Me.txtNumero)
        Me.tabEndereco.Controls.Add(Me.txtEndereco)
        Me.tabEndereco.Controls.Add(Me.Label40)
        Me.tabEndereco.Controls.Add(Me.Label39)
        Me.tabEndereco.Controls.Add(Me.Label38)
        Me.tabEndereco.Controls.Add(Me.Label37)
        Me.tabEndereco.Controls.Add(Me.Label36)
        Me.tabEndereco.Controls.Add(Me.Label35)
        Me.tabEndereco.Controls.Add(Me.Label29)
        Me.tabEndereco.Location = New System.Drawing.Point(4, 22)
        Me.tabEndereco.Name = "tabEndereco"
        Me.tabEndereco.Size = New System.Drawing.Size(624, 406)
        Me.tabEndereco.TabIndex = 3
        Me.tabEndereco.Text = "Endereço"
        Me.tabEndereco.UseVisualStyleBackColor = True
        '
        'txtCepResid
        '
        Me.txtCepResid.Location = New System.Drawing.Point(377, 92)
        Me.txtCepResid.Mask = "00000-000"
        Me.txtCepResid.Name = "txtCepResid"
        Me.txtCepResid.Size = New System.Drawing.Size(127, 20)
        Me.txtCepResid.TabIndex = 39
        '
        'txtCidade
        '
        Me.txtCidade.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCidade.Location = New System.Drawing.Point(377, 66)
        Me.txtCidade.Name = "txtCidade"
        Me.txtCidade.Size = New System.Drawing.Size(127, 20)
        Me.txtCidade.TabIndex = 37
        '
        'txtComplemento
        '
        Me.txtComplemento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComplemento.Location = New System.Drawing.Point(377, 40)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Size = New System.Drawing.Size(127, 20)
        Me.txtComplemento.TabIndex = 35
        '
        'cbxEstado
        '
        Me.cbxEstado.DataSource = Me.TabUFBindingSource
        Me.cbxEstado.DisplayMember = "UF"
        Me.cbxEstado.FormattingEnabled = True
        Me.cbxEstado.Location = New System.Drawing.Point(72, 92)
        Me.cbxEstado.Name = "cbxEstado"
        Me.cbxEstado.Size = New System.Drawing.Size(133, 21)
        Me.cbxEstado.TabIndex = 38
        '
        'TabUFBindingSource
        '
        Me.TabUFBindingSource.DataMember = "tabUF"
        Me.TabUFBindingSource.DataSource = Me.JalleRo
        '
        'txtBairro
        '
        Me.txtBairro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBairro.Location = New System.Drawing.Point(72, 66)
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.Size = New System.Drawing.Size(133, 20)
        Me.txtBairro.TabIndex = 36
        '
        'txtNumero
        '
        Me.txtNumero.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumero.Location = New System.Drawing.Point(72, 40)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(133, 20)
        Me.txtNumero.TabIndex = 34
        '
        'txtEndereco
        '
        Me.txtEndereco.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEndereco.Location = New System.Drawing.Point(72, 14)
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.Size = New System.Drawing.Size(432, 20)
        Me.txtEndereco.TabIndex = 33
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(280, 91)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(84, 13)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "Cep Residencial"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(280, 65)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 19
        Me.Label39.Text = "Cidade"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(280, 43)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(71, 13)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "Complemento"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(13, 95)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 17
        Me.Label37.Text = "Estado"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(13, 69)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "Bairro"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(13, 43)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 13)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "Número"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 14)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Endereço"
        '
        'tabOdonto
        '
        Me.tabOdonto.Controls.Add(Me.cbxCarenciaMedial)
        Me.tabOdonto.Controls.Add(Me.cbxCarenciaENova)
        Me.tabOdonto.Controls.Add(Me.cbxPlanoNova)
        Me.tabOdonto.Controls.Add(Me.Label43)
        Me.tabOdonto.Controls.Add(Me.Label42)
        Me.tabOdonto.Controls.Add(Me.Label41)
        Me.tabOdonto.Location = New System.Drawing.Point(4, 22)
        Me.tabOdonto.Name = "tabOdonto"
        Me.tabOdonto.Size = New System.Drawing.Size(624, 406)
        Me.tabOdonto.TabIndex = 4
        Me.tabOdonto.Text = "Odontologia"
        Me.tabOdonto.UseVisualStyleBackColor = True
        '
        'cbxCarenciaMedial
        '
        Me.cbxCarenciaMedial.FormattingEnabled = True
        Me.cbxCarenciaMedial.Location = New System.Drawing.Point(110, 67)
        Me.cbxCarenciaMedial.Name = "cbxCarenciaMedial"
        Me.cbxCarenciaMedial.Size = New System.Drawing.Size(121, 21)
        Me.cbxCarenciaMedial.TabIndex = 42
        '
        'cbxCarenciaENova
        '
        Me.cbxCarenciaENova.FormattingEnabled = True
        Me.cbxCarenciaENova.Location = New System.Drawing.Point(110, 40)
        Me.cbxCarenciaENova.Name = "cbxCarenciaENova"
        Me.cbxCarenciaENova.Size = New System.Drawing.Size(121, 21)
        Me.cbxCarenciaENova.TabIndex = 41
        '
        'cbxPlanoNova
        '
        Me.cbxPlanoNova.FormattingEnabled = True
        Me.cbxPlanoNova.Location = New System.Drawing.Point(110, 13)
        Me.cbxPlanoNova.Name = "cbxPlanoNova"
        Me.cbxPlanoNova.Size = New System.Drawing.Size(121, 21)
        Me.cbxPlanoNova.TabIndex = 40
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(13, 70)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(83, 13)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Carência Medial"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(13, 43)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(88, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Carência E-Nova"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(13, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 13)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "Plano Nova"
        '
        'btnSai
        '
        Me.btnSai.Location = New System.Drawing.Point(543, 503)
        Me.btnSai.Name = "btnSai"
        Me.btnSai.Size = New System.Drawing.Size(77, 31)
        Me.btnSai.TabIndex = 5
        Me.btnSai.Text = "Sai&r"
        Me.btnSai.UseVisualStyleBackColor = True
        '
        'btnExcluir
        '
        Me.btnExcluir.Location = New System.Drawing.Point(441, 503)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(96, 31)
        Me.btnExcluir.TabIndex = 4
        Me.btnExcluir.Text = "E&xcluir"
        Me.btnExcluir.UseVisualStyleBackColor = True
        '
        'btnAddDep
        '
        Me.btnAddDep.Location = New System.Drawing.Point(99, 503)
        Me.btnAddDep.Name = "btnAddDep"
        Me.btnAddDep.Size = New System.Drawing.Size(129, 31)
        Me.btnAddDep.TabIndex = 3
        Me.btnAddDep.Text = "&Adicionar Dependente"
        Me.btnAddDep.UseVisualStyleBackColor = True
        '
        'btnGra
        '
        Me.btnGra.Location = New System.Drawing.Point(16, 503)
        Me.btnGra.Name = "btnGra"
        Me.btnGra.Size = New System.Drawing.Size(77, 31)
        Me.btnGra.TabIndex = 0
        Me.btnGra.Text = "&Salvar"
        Me.btnGra.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(356, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "VELNENIX - Movimentação de Usuário"
        '
        'TabEmpresaTableAdapter
        '
        Me.TabEmpresaTableAdapter.ClearBeforeFill = True
        '
        'TabTipoMovimentoTableAdapter
        '
        Me.TabTipoMovimentoTableAdapter.ClearBeforeFill = True
        '
        'TabGrauParentescoTableAdapter
        '
        Me.TabGrauParentescoTableAdapter.ClearBeforeFill = True
        '
        'TabEstadoCivilTableAdapter
        '
        Me.TabEstadoCivilTableAdapter.ClearBeforeFill = True
        '
        'TabTipoContratacaoTableAdapter
        '
        Me.TabTipoContratacaoTableAdapter.ClearBeforeFill = True
        '
        'TabPlanoTableAdapter
        '
        Me.TabPlanoTableAdapter.ClearBeforeFill = True
        '
        'TabUPTableAdapter
        '
        Me.TabUPTableAdapter.ClearBeforeFill = True
        '
        'TabDepartamentoTableAdapter
        '
        Me.TabDepartamentoTableAdapter.ClearBeforeFill = True
        '
        'TabUFTableAdapter
        '
        Me.TabUFTableAdapter.ClearBeforeFill = True
        '
        'TabUFBindingSource1
        '
        Me.TabUFBindingSource1.DataMember = "tabUF"
        Me.TabUFBindingSource1.DataSource = Me.JalleRoBindingSource
        '
        'VelnenixPATableAdapter
        '
        Me.VelnenixPATableAdapter.ClearBeforeFill = True
        '
        'btnAddBen
        '
        Me.btnAddBen.Location = New System.Drawing.Point(234, 503)
        Me.btnAddBen.Name = "btnAddBen"
        Me.btnAddBen.Size = New System.Drawing.Size(129, 31)
        Me.btnAddBen.TabIndex = 6
        Me.btnAddBen.Text = "&Novo Beneficiário"
        Me.btnAddBen.UseVisualStyleBackColor = True
        '
        'frmMovimentacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(658, 546)
        Me.Controls.Add(Me.btnAddBen)
        Me.Controls.Add(Me.btnSai)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.btnAddDep)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.btnGra)
        Me.MaximizeBox = False
        Me.Name = "frmMovimentacao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VELNENIX - Movimentação de Usuário (Grupo Medial)"
        Me.tabControl.ResumeLayout(False)
        Me.tabDadosPessoais.ResumeLayout(False)
        Me.tabDadosPessoais.PerformLayout()
        CType(Me.VelnenixPADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VelnenixPABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalleRo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabEstadoCivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalleRoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabGrauParentescoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTipoMovimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTipoContratacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPlanoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabComplemento.ResumeLayout(False)
        Me.tabComplemento.PerformLayout()
        CType(Me.TabUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDepartamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEndereco.ResumeLayout(False)
        Me.tabEndereco.PerformLayout()
        CType(Me.TabUFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOdonto.ResumeLayout(False)
        Me.tabOdonto.PerformLayout()
        CType(Me.TabUFBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
