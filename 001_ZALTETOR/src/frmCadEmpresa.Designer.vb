Namespace ZALTETOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadEmpresa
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSai = New System.Windows.Forms.Button
        Me.btnExcluir = New System.Windows.Forms.Button
        Me.btnEditar = New System.Windows.Forms.Button
        Me.btnGra = New System.Windows.Forms.Button
        Me.btnCan = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TabUPDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalleRo = New ZALTETOR.jalleRo
        Me.btImpUP = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btImpLocal = New System.Windows.Forms.Button
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.CodigoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabLocalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btImpDpto = New System.Windows.Forms.Button
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.CodigoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DepartamentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabDepartamentoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabUPTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabUPTableAdapter
        Me.TabLocalTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabLocalTableAdapter
        Me.TabDepartamentoTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabDepartamentoTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TabEmpresaDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabEmpresaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btImpEmp = New System.Windows.Forms.Button
        Me.TabEmpresaTableAdapter = New ZALTETOR.jalleRoTableAdapters.tabEmpresaTableAdapter
        Me.GroupBox2.SuspendLayout()
        CType(Me.TabUPDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalleRo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabLocalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabDepartamentoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TabEmpresaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabEmpresaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 25)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "VELNENIX - Cadastro de Empresa"
        '
        'btnSai
        '
        Me.btnSai.Location = New System.Drawing.Point(365, 514)
        Me.btnSai.Name = "btnSai"
        Me.btnSai.Size = New System.Drawing.Size(77, 31)
        Me.btnSai.TabIndex = 11
        Me.btnSai.Text = "Sai&r"
        Me.btnSai.UseVisualStyleBackColor = True
        '
        'btnExcluir
        '
        Me.btnExcluir.Location = New System.Drawing.Point(282, 514)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(77, 31)
        Me.btnExcluir.TabIndex = 10
        Me.btnExcluir.Text = "E&xcluir"
        Me.btnExcluir.UseVisualStyleBackColor = True
        '
        'btnEditar
        '
        Me.btnEditar.Location = New System.Drawing.Point(199, 514)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(77, 31)
        Me.btnEditar.TabIndex = 9
        Me.btnEditar.Text = "&Editar"
        Me.btnEditar.UseVisualStyleBackColor = True
        '
        'btnGra
        '
        Me.btnGra.Location = New System.Drawing.Point(33, 514)
        Me.btnGra.Name = "btnGra"
        Me.btnGra.Size = New System.Drawing.Size(77, 31)
        Me.btnGra.TabIndex = 6
        Me.btnGra.Text = "&Salvar"
        Me.btnGra.UseVisualStyleBackColor = True
        '
        'btnCan
        '
        Me.btnCan.Location = New System.Drawing.Point(116, 514)
        Me.btnCan.Name = "btnCan"
        Me.btnCan.Size = New System.Drawing.Size(77, 31)
        Me.btnCan.TabIndex = 7
        Me.btnCan.Text = "&Cancelar"
        Me.btnCan.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TabUPDataGridView)
        Me.GroupBox2.Controls.Add(Me.btImpUP)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 265)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(354, 238)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "UP"
        '
        'TabUPDataGridView
        '
        Me.TabUPDataGridView.AllowUserToAddRows = False
        Me.TabUPDataGridView.AutoGenerateColumns = False
        Me.TabUPDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabUPDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.TabUPDataGridView.DataSource = Me.TabUPBindingSource
        Me.TabUPDataGridView.Location = New System.Drawing.Point(6, 48)
        Me.TabUPDataGridView.Name = "TabUPDataGridView"
        Me.TabUPDataGridView.Size = New System.Drawing.Size(342, 184)
        Me.TabUPDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UP"
        Me.DataGridViewTextBoxColumn2.HeaderText = "UP"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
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
        'btImpUP
        '
        Me.btImpUP.Location = New System.Drawing.Point(255, 19)
        Me.btImpUP.Name = "btImpUP"
        Me.btImpUP.Size = New System.Drawing.Size(75, 23)
        Me.btImpUP.TabIndex = 6
        Me.btImpUP.Text = "Importar"
        Me.btImpUP.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btImpLocal)
        Me.GroupBox3.Controls.Add(Me.DataGridView2)
        Me.GroupBox3.Location = New System.Drawing.Point(368, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(366, 211)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Local"
        '
        'btImpLocal
        '
        Me.btImpLocal.Location = New System.Drawing.Point(274, 18)
        Me.btImpLocal.Name = "btImpLocal"
        Me.btImpLocal.Size = New System.Drawing.Size(75, 23)
        Me.btImpLocal.TabIndex = 11
        Me.btImpLocal.Text = "Importar"
        Me.btImpLocal.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoDataGridViewTextBoxColumn1, Me.LocalDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.TabLocalBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(6, 47)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(354, 158)
        Me.DataGridView2.TabIndex = 10
        '
        'CodigoDataGridViewTextBoxColumn1
        '
        Me.CodigoDataGridViewTextBoxColumn1.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn1.Name = "CodigoDataGridViewTextBoxColumn1"
        '
        'LocalDataGridViewTextBoxColumn
        '
        Me.LocalDataGridViewTextBoxColumn.DataPropertyName = "Local"
        Me.LocalDataGridViewTextBoxColumn.HeaderText = "Local"
        Me.LocalDataGridViewTextBoxColumn.Name = "LocalDataGridViewTextBoxColumn"
        '
        'TabLocalBindingSource
        '
        Me.TabLocalBindingSource.DataMember = "tabLocal"
        Me.TabLocalBindingSource.DataSource = Me.JalleRo
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btImpDpto)
        Me.GroupBox4.Controls.Add(Me.DataGridView3)
        Me.GroupBox4.Location = New System.Drawing.Point(368, 265)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(366, 238)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Departamento"
        '
        'btImpDpto
        '
        Me.btImpDpto.Location = New System.Drawing.Point(268, 19)
        Me.btImpDpto.Name = "btImpDpto"
        Me.btImpDpto.Size = New System.Drawing.Size(75, 23)
        Me.btImpDpto.TabIndex = 16
        Me.btImpDpto.Text = "Importar"
        Me.btImpDpto.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodigoDataGridViewTextBoxColumn2, Me.DepartamentoDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.TabDepartamentoBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(6, 48)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(354, 184)
        Me.DataGridView3.TabIndex = 15
        '
        'CodigoDataGridViewTextBoxColumn2
        '
        Me.CodigoDataGridViewTextBoxColumn2.DataPropertyName = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn2.HeaderText = "Codigo"
        Me.CodigoDataGridViewTextBoxColumn2.Name = "CodigoDataGridViewTextBoxColumn2"
        '
        'DepartamentoDataGridViewTextBoxColumn
        '
        Me.DepartamentoDataGridViewTextBoxColumn.DataPropertyName = "Departamento"
        Me.DepartamentoDataGridViewTextBoxColumn.HeaderText = "Departamento"
        Me.DepartamentoDataGridViewTextBoxColumn.Name = "DepartamentoDataGridViewTextBoxColumn"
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
        Me.GroupBox1.Controls.Add(Me.TabEmpresaDataGridView)
        Me.GroupBox1.Controls.Add(Me.btImpEmp)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(354, 211)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Empresa"
        '
        'TabEmpresaDataGridView
        '
        Me.TabEmpresaDataGridView.AllowUserToAddRows = False
        Me.TabEmpresaDataGridView.AutoGenerateColumns = False
        Me.TabEmpresaDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TabEmpresaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TabEmpresaDataGridView.DataSource = Me.TabEmpresaBindingSource
        Me.TabEmpresaDataGridView.Location = New System.Drawing.Point(4, 47)
        Me.TabEmpresaDataGridView.Name = "TabEmpresaDataGridView"
        Me.TabEmpresaDataGridView.Size = New System.Drawing.Size(344, 158)
        Me.TabEmpresaDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Codigo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Codigo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Empresa"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Empresa"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'TabEmpresaBindingSource
        '
        Me.TabEmpresaBindingSource.DataMember = "tabEmpresa"
        Me.TabEmpresaBindingSource.DataSource = Me.JalleRo
        '
        'btImpEmp
        '
        Me.btImpEmp.Location = New System.Drawing.Point(255, 18)
        Me.btImpEmp.Name = "btImpEmp"
        Me.btImpEmp.Size = New System.Drawing.Size(75, 23)
        Me.btImpEmp.TabIndex = 11
        Me.btImpEmp.Text = "Importar"
        Me.btImpEmp.UseVisualStyleBackColor = True
        '
        'TabEmpresaTableAdapter
        '
        Me.TabEmpresaTableAdapter.ClearBeforeFill = True
        '
        'frmCadEmpresa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 555)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnSai)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.btnEditar)
        Me.Controls.Add(Me.btnGra)
        Me.Controls.Add(Me.btnCan)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCadEmpresa"
        Me.Text = "VELNENIX - Cadastro de Empresa (Rede Horizonte)"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TabUPDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalleRo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabLocalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabDepartamentoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TabEmpresaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabEmpresaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSai As System.Windows.Forms.Button
    Friend WithEvents btnExcluir As System.Windows.Forms.Button
    Friend WithEvents btnEditar As System.Windows.Forms.Button
    Friend WithEvents btnGra As System.Windows.Forms.Button
    Friend WithEvents btnCan As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents btImpUP As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btImpLocal As System.Windows.Forms.Button
    Friend WithEvents btImpDpto As System.Windows.Forms.Button
    Friend WithEvents JalleRo As ZALTETOR.jalleRo
    Friend WithEvents TabUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabUPTableAdapter As ZALTETOR.jalleRoTableAdapters.tabUPTableAdapter
    Friend WithEvents TabLocalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabLocalTableAdapter As ZALTETOR.jalleRoTableAdapters.tabLocalTableAdapter
    Friend WithEvents CodigoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabDepartamentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabDepartamentoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabDepartamentoTableAdapter
    Friend WithEvents CodigoDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepartamentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabUPDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btImpEmp As System.Windows.Forms.Button
    Friend WithEvents TabEmpresaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabEmpresaTableAdapter As ZALTETOR.jalleRoTableAdapters.tabEmpresaTableAdapter
    Friend WithEvents TabEmpresaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
