Namespace ZALTETOR
Partial Class frmMovimentacao
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabTipoMovimentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTipoMovimentoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabTipoMovimentoTableAdapter
    Friend WithEvents TabGrauParentescoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabGrauParentescoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabGrauParentescoTableAdapter
    Friend WithEvents TabEstadoCivilBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabEstadoCivilTableAdapter As ZALTETOR.jalleRoTableAdapters.tabEstadoCivilTableAdapter
    Friend WithEvents TabTipoContratacaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabTipoContratacaoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabTipoContratacaoTableAdapter
    Friend WithEvents TabPlanoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPlanoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabPlanoTableAdapter
    Friend WithEvents TabUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabUPTableAdapter As ZALTETOR.jalleRoTableAdapters.tabUPTableAdapter
    Friend WithEvents TabDepartamentoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabDepartamentoTableAdapter As ZALTETOR.jalleRoTableAdapters.tabDepartamentoTableAdapter
    Friend WithEvents txtContaCorrente As System.Windows.Forms.TextBox
    Friend WithEvents TabUFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabUFTableAdapter As ZALTETOR.jalleRoTableAdapters.tabUFTableAdapter
    Friend WithEvents TabUFBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txtDataAdm As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtRG As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbxSexo As System.Windows.Forms.ComboBox
    Friend WithEvents txtCPF As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCep As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataNasc As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataUltPromocao As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataCasamento As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataExclusao As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtTelResidencial As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtTelComer As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataIncl As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDataDem As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCepResid As System.Windows.Forms.MaskedTextBox
    Friend WithEvents VelnenixPABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VelnenixPATableAdapter As ZALTETOR.jalleRoTableAdapters.velnenixPATableAdapter
    Friend WithEvents VelnenixPADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnAddBen As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCodigo As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigoTitular As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codigoDependente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
End Namespace
