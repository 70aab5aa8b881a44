Imports System.Windows.Forms.MessageBoxButtons
Imports System.Windows.Forms.MessageBoxIcon
Imports System.Windows.Forms.MessageBoxDefaultButton

Namespace ZALTETOR
Partial Public Class frmMovimentacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Offers to save only when both registration and name fields hold text; otherwise the form
    ''' closes without asking.
    ''' </summary>
    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSai.Click
        If Trim(txtMatricula.Text <> "" And txtNome.Text <> "") Then
            ' Button1 makes Yes the default, so pressing Enter saves before closing. Answering No
            ' closes without saving.
            If MessageBox.Show("Deseja salvar os dados antes de sair?", "Salvar e Sair", YesNo, Question, Button1) = Windows.Forms.DialogResult.Yes Then btnGra_Click(Nothing, Nothing)
        End If
        ' Close does not end this handler, so the refresh below still runs after the form is
        ' closed.
        Me.Close()
        ' The refresh runs after any save above, so the main employee list includes what was just
        ' recorded.
        frmMenu.VelnenixPATableAdapter.Fill(frmMenu.JalleRo.velnenixPA) 'Atualiza a tabela principal(Funcionários) no formulário principal
    End Sub

    ''' <summary>
    ''' Clearing reuses the Load routine. It reloads every lookup table and resets the fields
    ''' exactly as when the form first opens.
    ''' </summary>
    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call frmMovimentacao_Load(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Fills every lookup table first, then clears and enables the fields, and finally sets the
    ''' entry mode. Opening and clearing both run this same sequence.
    ''' </summary>
    Private Sub frmMovimentacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VelnenixPATableAdapter.Fill(Me.JalleRo.velnenixPA)
        Me.TabUFTableAdapter.Fill(Me.JalleRo.tabUF)
        Me.TabDepartamentoTableAdapter.Fill(Me.JalleRo.tabDepartamento)
        Me.TabUPTableAdapter.Fill(Me.JalleRo.tabUP)
        Me.TabPlanoTableAdapter.Fill(Me.JalleRo.tabPlano)
        Me.TabTipoContratacaoTableAdapter.Fill(Me.JalleRo.tabTipoContratacao)
        Me.TabEstadoCivilTableAdapter.Fill(Me.JalleRo.tabEstadoCivil)
        Me.TabGrauParentescoTableAdapter.Fill(Me.JalleRo.tabGrauParentesco)
        Me.TabTipoMovimentoTableAdapter.Fill(Me.JalleRo.tabTipoMovimento)
        Me.TabEmpresaTableAdapter.Fill(Me.JalleRo.tabEmpresa)
        ' This is the last fill of velnenixPA, so it runs after the full fill on the line above
        ' and its empty registration filter is what the form ends with.
        Me.VelnenixPATableAdapter.FillByMatricula(Me.JalleRo.velnenixPA, "")

        ' Clearing runs after every Fill, so the emptied fields are the last state shown and no
        ' loaded row overwrites them.
        Limpar_telaTabControl(tabControl, tabControl.TabCount) 'Limpa os controles da tela
        Habilitar_telaTabControl(tabControl, tabControl.TabCount, True) 'Habilita os controles da tela
        Habilitar_botoes(Me, False)

        ' This is set last, so a clear leaves the form in the same mode as a fresh open.
        AcaoNovo = True

    End Sub

End Class
End Namespace
