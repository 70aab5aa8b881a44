Namespace ZALTETOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadParam
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSai = New System.Windows.Forms.Button()
        Me.btnExcluir = New System.Windows.Forms.Button()
        Me.btnEditar = New System.Windows.Forms.Button()
        Me.btnGra = New System.Windows.Forms.Button()
        Me.btnCan = New System.Windows.Forms.Button()
        Me.TabUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalleRo = New ZALTETOR.jalleRo()
        Me.TabLocalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabDepartamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabUPTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabUPTableAdapter()
        Me.TabLocalTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabLocalTableAdapter()
        Me.TabDepartamentoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabDepartamentoTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabEstadoCivilDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabEstadoCivilBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpEstCivil = New System.Windows.Forms.Button()
        Me.TabEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabEmpresaTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabEmpresaTableAdapter()
        Me.TabEstadoCivilTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabEstadoCivilTableAdapter()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabTipoMovimentoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabTipoMovimentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpTpMov = New System.Windows.Forms.Button()
        Me.TabTipoMovimentoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabTipoMovimentoTableAdapter()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TabTipoContratacaoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabTipoContratacaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpTpContr = New System.Windows.Forms.Button()
        Me.TabTipoContratacaoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabTipoContratacaoTableAdapter()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TabGrauParentescoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabGrauParentescoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpParent = New System.Windows.Forms.Button()
        Me.TabGrauParentescoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabGrauParentescoTableAdapter()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TabUFDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabUFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpUF = New System.Windows.Forms.Button()
        Me.TabUFTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabUFTableAdapter()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TabPlanoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPlanoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpPlano = New System.Windows.Forms.Button()
        Me.TabPlanoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabPlanoTableAdapter()
        CType(Me.TabUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalleRo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabLocalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDepartamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TabEstadoCivilDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabEstadoCivilBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TabTipoMovimentoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTipoMovimentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TabTipoContratacaoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabTipoContratacaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TabGrauParentescoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabGrauParentescoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TabUFDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabUFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.TabPlanoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPlanoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "VELNENIX - Parâmetros"
        '
        'btnSai
        '
        Me.btnSai.Location = New System.Drawing.Point(340, 515)
        Me.btnSai.Name = "btnSai"
        Me.btnSai.Size = New System.Drawing.Size(77, 31)
        Me.btnSai.TabIndex = 11
        Me.btnSai.Text = "Sai&r"
        Me.btnSai.UseVisualStyleBackColor = True
        '
        'btnExcluir
        '
        Me.btnExcluir.Location = New System.Drawing.Point(257, 515)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(77, 31)
        Me.btnExcluir.TabIndex = 10
        Me.btnExcluir.Text = "E&xcluir"
        Me.btnExcluir.UseVisualStyleBackColor = True
        '
        'btnEditar
        '
        Me.btnEditar.Location = New System.Drawing.Point(174, 515)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(77, 31)
        Me.btnEditar.TabIndex = 9
        Me.btnEditar.Text = "&Editar"
        Me.btnEditar.UseVisualStyleBackColor = True
        '
        'btnGra
        '
        Me.btnGra.Location = New System.Drawing.Point(8, 515)
        Me.btnGra.Name = "btnGra"
        Me.btnGra.Size = New System.Drawing.Size(77, 31)
        Me.btnGra.TabIndex = 6
        Me.btnGra.Text = "&Salvar"
        Me.btnGra.UseVisualStyleBackColor = True
        '
        'btnCan
        '
        Me.btnCan.Location = New System.Drawing.Point(91, 515)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(77, 31)
        Me.btnCan.TabIndex = 7
        Me.btnCan.Text = "&Cancelar"
        Me.btnCan.UseVisualStyleBackColor = True
        '
        'TabUPBindingSource
        '
        Me.TabUPBindingSource.DataMember = "tabUP"
        Me.TabUPBindingSource.DataSource = Me.JalleRo
        '
        'JalleRo
        '
        Me.JalleRo.DataSetName = "jalleRo"
        Me.JalleRo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabLocalBindingSource
        '
        Me.TabLocalBindingSource.DataMember = "tabLocal"
        Me.TabLocalBindingSource.DataSource = Me.JalleRo
        '
        'TabDepartamentoBindingSource
        '
        Me.TabDepartamentoBindingSource.DataMember = "tabDepartamento"
        Me.TabDepartamentoBindingSource.DataSource = Me.JalleRo
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabUPTableAdapter
        '
        Me.TabUPTableAdapter.ClearBeforeFill = True
        '
        'TabLocalTableAdapter
        '
        Me.TabLocalTableAdapter.ClearBeforeFill = True
        '
        'TabDepartamentoTableAdapter
        '
        Me.TabDepartamentoTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TabEstadoCivilDataGridView)
        Me.GroupBox1.Controls.Add(Me.btImpEstCivil)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(277, 150)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Estado Civil"
        '
        'TabEstadoCivilDataGridView
        '
        Me.TabEstadoCivilDataGridView.AllowUserToAddRows = False
        Me.TabEstadoCivilDataGridView.AutoGenerateColumns = False
        Me.TabEstadoCivilDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabEstadoCivilDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TabEstadoCivilDataGridView.DataSource = Me.TabEstadoCivilBindingSource
        Me.TabEstadoCivilDataGridView.Location = New System.Drawing.Point(6, 47)
        Me.TabEstadoCivilDataGridView.Name = "TabEstadoCivilDataGridView"
        Me.TabEstadoCivilDataGridView.Size = New System.Drawing.Size(262, 96)
        Me.TabEstadoCivilDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EstadoCivil"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EstadoCivil"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'TabEstadoCivilBindingSource
        '
        Me.TabEstadoCivilBindingSource.DataMember = "tabEstadoCivil"
        Me.TabEstadoCivilBindingSource.DataSource = Me.JalleRo
        '
        'btImpEstCivil
        '
        Me.btImpEstCivil.Location = New System.Drawing.Point(193, 18)
        Me.btImpEstCivil.Name = "btImpEstCivil"
        Me.btImpEstCivil.Size = New System.Drawing.Size(75, 23)
        Me.btImpEstCivil.TabIndex = 11
        Me.btImpEstCivil.Text = "Importar"
        Me.btImpEstCivil.UseVisualStyleBackColor = True
        '
        'TabEmpresaBindingSource
        '
        Me.TabEmpresaBindingSource.DataMember = "tabEmpresa"
        Me.TabEmpresaBindingSource.DataSource = Me.JalleRo
        '
        'TabEmpresaTableAdapter
        '
        Me.TabEmpresaTableAdapter.ClearBeforeFill = True
        '
        'TabEstadoCivilTableAdapter
        '
        Me.TabEstadoCivilTableAdapter.ClearBeforeFill = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TabTipoMovimentoDataGridView)
        Me.GroupBox2.Controls.Add(Me.btImpTpMov)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(277, 150)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tipo de Movimentação"
        '
        'TabTipoMovimentoDataGridView
        '
        Me.TabTipoMovimentoDataGridView.AllowUserToAddRows = False
        Me.TabTipoMovimentoDataGridView.AutoGenerateColumns = False
        Me.TabTipoMovimentoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabTipoMovimentoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.TabTipoMovimentoDataGridView.DataSource = Me.TabTipoMovimentoBindingSource
        Me.TabTipoMovimentoDataGridView.Location = New System.Drawing.Point(6, 47)
        Me.TabTipoMovimentoDataGridView.Name = "TabTipoMovimentoDataGridView"
        Me.TabTipoMovimentoDataGridView.Size = New System.Drawing.Size(262, 96)
        Me.TabTipoMovimentoDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TipoMovimento"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TipoMovimento"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'TabTipoMovimentoBindingSource
        '
        Me.TabTipoMovimentoBindingSource.DataMember = "tabTipoMovimento"
        Me.TabTipoMovimentoBindingSource.DataSource = Me.JalleRo
        '
        'btImpTpMov
        '
        Me.btImpTpMov.Location = New System.Drawing.Point(193, 18)
        Me.btImpTpMov.Name = "btImpTpMov"
        Me.btImpTpMov.Size = New System.Drawing.Size(75, 23)
        Me.btImpTpMov.TabIndex = 11
        Me.btImpTpMov.Text = "Importar"
        Me.btImpTpMov.UseVisualStyleBackColor = True
        '
        'TabTipoMovimentoTableAdapter
        '
        Me.TabTipoMovimentoTableAdapter.ClearBeforeFill = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TabTipoContratacaoDataGridView)
        Me.GroupBox3.Controls.Add(Me.btImpTpContr)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 359)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(277, 150)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tipo de Contratação"
        '
        'TabTipoContratacaoDataGridView
        '
        Me.TabTipoContratacaoDataGridView.AllowUserToAddRows = False
        Me.TabTipoContratacaoDataGridView.AutoGenerateColumns = False
        Me.TabTipoContratacaoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabTipoContratacaoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TabTipoContratacaoDataGridView.DataSource = Me.TabTipoContratacaoBindingSource
        Me.TabTipoContratacaoDataGridView.Location = New System.Drawing.Point(6, 47)
        Me.TabTipoContratacaoDataGridView.Name = "TabTipoContratacaoDataGridView"
        Me.TabTipoContratacaoDataGridView.Size = New System.Drawing.Size(262, 97)
        Me.TabTipoContratacaoDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TipoContratacao"
        Me.DataGridViewTextBoxColumn6.HeaderText = "TipoContratacao"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'TabTipoContratacaoBindingSource
        '
        Me.TabTipoContratacaoBindingSource.DataMember = "tabTipoContratacao"
        Me.TabTipoContratacaoBindingSource.DataSource = Me.JalleRo
        '
        'btImpTpContr
        '
        Me.btImpTpContr.Location = New System.Drawing.Point(193, 18)
        Me.btImpTpContr.Name = "btImpTpContr"
        Me.btImpTpContr.Size = New System.Drawing.Size(75, 23)
        Me.btImpTpContr.TabIndex = 11
        Me.btImpTpContr.Text = "Importar"
        Me.btImpTpContr.UseVisualStyleBackColor = True
        '
        'TabTipoContratacaoTableAdapter
        '
        Me.TabTipoContratacaoTableAdapter.ClearBeforeFill = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TabGrauParentescoDataGridView)
        Me.GroupBox4.Controls.Add(Me.btImpParent)
        Me.GroupBox4.Location = New System.Drawing.Point(291, 48)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(277, 150)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Grau de Parentesco"
        '
        'TabGrauParentescoDataGridView
        '
        Me.TabGrauParentescoDataGridView.AllowUserToAddRows = False
        Me.TabGrauParentescoDataGridView.AutoGenerateColumns = False
        Me.TabGrauParentescoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabGrauParentescoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.TabGrauParentescoDataGridView.DataSource = Me.TabGrauParentescoBindingSource
        Me.TabGrauParentescoDataGridView.Location = New System.Drawing.Point(6, 47)
        Me.TabGrauParentescoDataGridView.Name = "TabGrauParentescoDataGridView"
        Me.TabGrauParentescoDataGridView.Size = New System.Drawing.Size(262, 96)
        Me.TabGrauParentescoDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "GrauParentesco"
        Me.DataGridViewTextBoxColumn8.HeaderText = "GrauParentesco"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'TabGrauParentescoBindingSource
        '
        Me.TabGrauParentescoBindingSource.DataMember = "tabGrauParentesco"
        Me.TabGrauParentescoBindingSource.DataSource = Me.JalleRo
        '
        'btImpParent
        '
        Me.btImpParent.Location = New System.Drawing.Point(193, 18)
        Me.btImpParent.Name = "btImpParent"
        Me.btImpParent.Size = New System.Drawing.Size(75, 23)
        Me.btImpParent.TabIndex = 11
        Me.btImpParent.Text = "Importar"
        Me.btImpParent.UseVisualStyleBackColor = True
        '
        'TabGrauParentescoTableAdapter
        '
        Me.TabGrauParentescoTableAdapter.ClearBeforeFill = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TabUFDataGridView)
        Me.GroupBox5.Controls.Add(Me.btImpUF)
        Me.GroupBox5.Location = New System.Drawing.Point(291, 203)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(277, 150)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Estado - UF"
        '
        'TabUFDataGridView
        '
        Me.TabUFDataGridView.AllowUserToAddRows = False
        Me.TabUFDataGridView.AutoGenerateColumns = False
        Me.TabUFDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabUFDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.TabUFDataGridView.DataSource = Me.TabUFBindingSource
        Me.TabUFDataGridView.Location = New System.Drawing.Point(6, 47)
        Me.TabUFDataGridView.Name = "TabUFDataGridView"
        Me.TabUFDataGridView.Size = New System.Drawing.Size(262, 96)
        Me.TabUFDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "UF"
        Me.DataGridViewTextBoxColumn9.HeaderText = "UF"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Estado"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Estado"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'TabUFBindingSource
        '
        Me.TabUFBindingSource.DataMember = "tabUF"
        Me.TabUFBindingSource.DataSource = Me.JalleRo
        '
        'btImpUF
        '
        Me.btImpUF.Location = New System.Drawing.Point(193, 18)
        Me.btImpUF.Name = "btImpUF"
        Me.btImpUF.Size = New System.Drawing.Size(75, 23)
        Me.btImpUF.TabIndex = 11
        Me.btImpUF.Text = "Importar"
        Me.btImpUF.UseVisualStyleBackColor = True
        '
        'TabUFTableAdapter
        '
        Me.TabUFTableAdapter.ClearBeforeFill = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TabPlanoDataGridView)
        Me.GroupBox6.Controls.Add(Me.btImpPlano)
        Me.GroupBox6.Location = New System.Drawing.Point(291, 359)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(277, 150)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Plano (Padrão de Conforto)"
        '
        'TabPlanoDataGridView
        '
        Me.TabPlanoDataGridView.AllowUserToAddRows = False
        Me.TabPlanoDataGridView.AutoGenerateColumns = False
        Me.TabPlanoDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabPlanoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.TabPlanoDataGridView.DataSource = Me.TabPlanoBindingSource
        Me.TabPlanoDataGridView.Location = New System.Drawing.Point(6, 47)
        Me.TabPlanoDataGridView.Name = "TabPlanoDataGridView"
        Me.TabPlanoDataGridView.Size = New System.Drawing.Size(262, 97)
        Me.TabPlanoDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Plano"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Plano"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'TabPlanoBindingSource
        '
        Me.TabPlanoBindingSource.DataMember = "tabPlano"
        Me.TabPlanoBindingSource.DataSource = Me.JalleRo
        '
        'btImpPlano
        '
        Me.btImpPlano.Location = New System.Drawing.Point(193, 18)
        Me.btImpPlano.Name = "btImpPlano"
        Me.btImpPlano.Size = New System.Drawing.Size(75, 23)
        Me.btImpPlano.TabIndex = 11
        Me.btImpPlano.Text = "Importar"
        Me.btImpPlano.UseVisualStyleBackColor = True
        '
        'TabPlanoTableAdapter
        '
        Me.TabPlanoTableAdapter.ClearBeforeFill = True
        '
        'frmCadParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(579, 556)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSai)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.btnEditar)
        Me.Controls.Add(Me.btnGra)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadParam"
        Me.Text = "VELNENIX - Parâmetros (Empresa Modelo)"
        CType(Me.TabUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalleRo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabLocalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDepartamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TabEstadoCivilDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabEstadoCivilBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TabTipoMovimentoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTipoMovimentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TabTipoContratacaoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabTipoContratacaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.TabGrauParentescoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabGrauParentescoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.TabUFDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabUFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.TabPlanoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPlanoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSai As System.Windows.Forms.Button
    Friend WithEvents btnExcluir As System.Windows.Forms.Button
    Friend WithEvents btnEditar As System.Windows.Forms.Button
    Friend WithEvents btnGra As System.Windows.Forms.Button
    Friend WithEvents btnCan As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents JalleRo As ZALTETOR.jalleRo
    Friend WithEvents TabUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabUPTableAdapter As ZALTETOR.jalleRoTableAdapters.tabUPTableAdapter
    Friend WithEvents TabLocalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabLocalTableAdapter As ZALTETOR.jalleRoTableAdapters.tabLocalTableAdapter
    Friend WithEvents TabDepartamentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabDepartamentoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabDepartamentoTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpEstCivil As System.Windows.Forms.Button
    Friend WithEvents TabEmpresaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabEmpresaTableAdapter As ZALTETOR.jalleRoTableAdapters.tabEmpresaTableAdapter
    Friend WithEvents TabEstadoCivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabEstadoCivilTableAdapter As ZALTETOR.jalleRoTableAdapters.tabEstadoCivilTableAdapter
    Friend WithEvents TabEstadoCivilDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpTpMov As System.Windows.Forms.Button
    Friend WithEvents TabTipoMovimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTipoMovimentoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabTipoMovimentoTableAdapter
    Friend WithEvents TabTipoMovimentoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpTpContr As System.Windows.Forms.Button
    Friend WithEvents TabTipoContratacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTipoContratacaoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabTipoContratacaoTableAdapter
    Friend WithEvents TabTipoContratacaoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpParent As System.Windows.Forms.Button
    Friend WithEvents TabGrauParentescoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabGrauParentescoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabGrauParentescoTableAdapter
    Friend WithEvents TabGrauParentescoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpUF As System.Windows.Forms.Button
    Friend WithEvents TabUFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabUFTableAdapter As ZALTETOR.jalleRoTableAdapters.tabUFTableAdapter
    Friend WithEvents TabUFDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpPlano As System.Windows.Forms.Button
    Friend WithEvents TabPlanoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPlanoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabPlanoTableAdapter
    Friend WithEvents TabPlanoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
