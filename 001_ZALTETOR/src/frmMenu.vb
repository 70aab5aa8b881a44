' Main menu form that opens the other forms from its menu items, loads the velnenixPA table into a
' grid when it starts, and exports that grid to a text file through the clsPA instance in PA.
' Double-clicking a grid row reads the titular and dependent codes from that row and has a new
' clsPA load the matching record. The record's values are then copied onto frmMovimentacao's
' controls, and that form's own grid is refilled by matricula.
Namespace ZALTETOR
Public Class frmMenu
    ''' <summary>
    ''' Shared by the export and Load handlers; the double-click handler creates its own clsPA
    ''' instead.
    ''' </summary>
    Dim PA As New clsPA

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        frmSobre.Show()
    End Sub

    Private Sub NovoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovoToolStripMenuItem.Click
        frmMovimentacao.Show()
    End Sub

    Private Sub EmpresaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmpresaToolStripMenuItem.Click
        frmCadEmpresa.Show()
    End Sub

    Private Sub ParâmetrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParâmetrosToolStripMenuItem.Click
        frmCadParam.Show()
    End Sub

    Private Sub ParaTXTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParaTXTToolStripMenuItem.Click
        ' The grid is passed in so the export works from the rows it currently shows; the file
        ' name and the "TEXT" format are fixed here.
        PA.ExportarDados("expPA.txt", "TEXT", VelnenixPADataGridView)
    End Sub

    ''' <summary>
    ''' Validate commits pending control edits, EndEdit pushes the current row into the dataset, and
    ''' only then does Update write the changes, so the last edit is included.
    ''' </summary>
    Private Sub VelnenixPABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.VelnenixPABindingSource.EndEdit()
        Me.VelnenixPATableAdapter.Update(Me.JalleRo.velnenixPA)

    End Sub

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling here is what gives the grid, and so the export and double-click handlers, any
        ' rows to work with.
        Me.VelnenixPATableAdapter.Fill(Me.JalleRo.velnenixPA)

        ' Four zeros are prefixed to the pending total, so a total of 7 gives "00007".
        Dim tot As String = "0000" & PA.Total("Pendente")

    End Sub

    Private Sub VelnenixPADataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VelnenixPADataGridView.CellDoubleClick
        Dim c As New clsPA
        ' localiza o registro desejado (F se não achar, V se achou)
        Dim achou As Boolean
        Dim codTitular As String
        Dim coddep As String
        'o grid contexto começa na coluna 0, entao aqui esta o codigo de titular e o nome
        codTitular = VelnenixPADataGridView.CurrentRow.Cells(2).Value
        coddep = VelnenixPADataGridView.CurrentRow.Cells(3).Value

        ' CarregaDados reports whether the record was found and, when it is, fills c's properties
        ' that are read below.
        achou = c.CarregaDados(codTitular, coddep)
        If achou Then
            'preenche os campos do formulario com os filtros selecionados pelo usuario

            frmMovimentacao.Show()
            frmMovimentacao.txtCodigo.Text = c.codigo
            frmMovimentacao.cbxTipoMov.Text = c.tipoOperacao
            frmMovimentacao.cbxCodEmpresa.Text = c.codigoEmpresa
            frmMovimentacao.txtMatricula.Text = c.codigoTitular
            frmMovimentacao.cbxParentesco.Text = c.codigoDependente
            frmMovimentacao.txtNome.Text = c.nome
            frmMovimentacao.txtDataNasc.Text = c.dataNascimento
            frmMovimentacao.txtDataExclusao.Text = c.dataValidade
            frmMovimentacao.txtDataAdm.Text = c.dataAdmissao
            frmMovimentacao.cbxSexo.Text = c.sexo
            frmMovimentacao.cbxEstadoCivil.Text = c.estadoCivil
            frmMovimentacao.txtRG.Text = c.rg
            frmMovimentacao.txtPIS.Text = c.pis
            frmMovimentacao.txtCPF.Text = c.cpf
            frmMovimentacao.txtNomeMae.Text = c.nomeMae
            frmMovimentacao.txtEndereco.Text = c.logradouroResidencial
            frmMovimentacao.txtNumero.Text = c.numeroResidencial
            frmMovimentacao.txtComplemento.Text = c.complementoResidencial
            frmMovimentacao.txtBairro.Text = c.bairroResidencial
            frmMovimentacao.txtCidade.Text = c.cidadeResidencial
            frmMovimentacao.cbxEstado.Text = c.ufResidencial
            frmMovimentacao.txtCepResid.Text = c.cepResidencial
            frmMovimentacao.txtTelResidencial.Text = c.foneResidencial
            ' This second write to txtDataExclusao replaces the dataValidade value set above with
            ' dataDemissao.
            frmMovimentacao.txtDataExclusao.Text = c.dataDemissao
            frmMovimentacao.txtDataIncl.Text = c.vigenciaInicial
            frmMovimentacao.cbxDepartamento.Text = c.codigoDepartamento
            frmMovimentacao.cbxUP.Text = c.codigoUP
            ' The filter uses the matricula just placed in txtMatricula, so the movement grid
            ' shows every row for that titular.
            frmMovimentacao.VelnenixPATableAdapter.FillByMatricula(frmMovimentacao.JalleRo.velnenixPA, frmMovimentacao.txtMatricula.Text)
            ' Dependents can be added only from a titular record; any other parentesco text
            ' disables the button.
            If frmMovimentacao.cbxParentesco.Text = "TITULAR" Then
                frmMovimentacao.btnAddDep.Enabled = True
            Else
                frmMovimentacao.btnAddDep.Enabled = False
            End If

        Else


            MessageBox.Show("Registro não encontrado")
        End If
    End Sub

End Class
End Namespace
