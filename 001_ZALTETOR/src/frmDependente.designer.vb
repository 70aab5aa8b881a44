Namespace ZALTETOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDependente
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
        Me.txtDataNasc = New System.Windows.Forms.MaskedTextBox
        Me.txtCPF = New System.Windows.Forms.MaskedTextBox
        Me.cbxSexo = New System.Windows.Forms.ComboBox
        Me.txtRG = New System.Windows.Forms.MaskedTextBox
        Me.cbxEstadoCivil = New System.Windows.Forms.ComboBox
        Me.cbxParentesco = New System.Windows.Forms.ComboBox
        Me.cbxTipoMov = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNomeMae = New System.Windows.Forms.TextBox
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.btGra = New System.Windows.Forms.Button
        Me.btCan = New System.Windows.Forms.Button
        Me.txtTitular = New System.Windows.Forms.TextBox
        Me.lblTitular = New System.Windows.Forms.Label
        Me.txtMatricula = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtDataNasc
        '
        Me.txtDataNasc.Location = New System.Drawing.Point(108, 173)
        Me.txtDataNasc.Mask = "00/00/0000"
        Me.txtDataNasc.Name = "txtDataNasc"
        Me.txtDataNasc.Size = New System.Drawing.Size(115, 20)
        Me.txtDataNasc.TabIndex = 81
        Me.txtDataNasc.ValidatingType = GetType(Date)
        '
        'txtCPF
        '
        Me.txtCPF.Location = New System.Drawing.Point(386, 118)
        Me.txtCPF.Mask = "000.000.000-00"
        Me.txtCPF.Name = "txtCPF"
        Me.txtCPF.Size = New System.Drawing.Size(144, 20)
        Me.txtCPF.TabIndex = 80
        '
        'cbxSexo
        '
        Me.cbxSexo.FormattingEnabled = True
        Me.cbxSexo.Items.AddRange(New Object() {"Masculino", "Feminino"})
        Me.cbxSexo.Location = New System.Drawing.Point(108, 143)
        Me.cbxSexo.Name = "cbxSexo"
        Me.cbxSexo.Size = New System.Drawing.Size(115, 21)
        Me.cbxSexo.TabIndex = 77
        '
        'txtRG
        '
        Me.txtRG.Location = New System.Drawing.Point(108, 117)
        Me.txtRG.Mask = "AAAAAAAAA"
        Me.txtRG.Name = "txtRG"
        Me.txtRG.Size = New System.Drawing.Size(115, 20)
        Me.txtRG.TabIndex = 79
        '
        'cbxEstadoCivil
        '
        Me.cbxEstadoCivil.DisplayMember = "EstadoCivil"
        Me.cbxEstadoCivil.FormattingEnabled = True
        Me.cbxEstadoCivil.Location = New System.Drawing.Point(386, 144)
        Me.cbxEstadoCivil.Name = "cbxEstadoCivil"
        Me.cbxEstadoCivil.Size = New System.Drawing.Size(144, 21)
        Me.cbxEstadoCivil.TabIndex = 78
        '
        'cbxParentesco
        '
        Me.cbxParentesco.DisplayMember = "GrauParentesco"
        Me.cbxParentesco.FormattingEnabled = True
        Me.cbxParentesco.Location = New System.Drawing.Point(386, 90)
        Me.cbxParentesco.Name = "cbxParentesco"
        Me.cbxParentesco.Size = New System.Drawing.Size(144, 21)
        Me.cbxParentesco.TabIndex = 75
        '
        'cbxTipoMov
        '
        Me.cbxTipoMov.DisplayMember = "TipoMovimento"
        Me.cbxTipoMov.FormattingEnabled = True
        Me.cbxTipoMov.Location = New System.Drawing.Point(108, 90)
        Me.cbxTipoMov.Name = "cbxTipoMov"
        Me.cbxTipoMov.Size = New System.Drawing.Size(115, 21)
        Me.cbxTipoMov.TabIndex = 74
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "Data Nascimento"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(298, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "CPF"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Estado Civil"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(298, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Grau de Parent."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Tipo"
        '
        'txtNomeMae
        '
        Me.txtNomeMae.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNomeMae.Location = New System.Drawing.Point(108, 64)
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New System.Drawing.Size(422, 20)
        Me.txtNomeMae.TabIndex = 82
        '
        'txtNome
        '
        Me.txtNome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNome.Location = New System.Drawing.Point(108, 38)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(422, 20)
        Me.txtNome.TabIndex = 76
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Nome da Mãe"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 120)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "RG"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 146)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 84
        Me.Label16.Text = "Sexo"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 83
        Me.Label17.Text = "Nome"
        '
        'btGra
        '
        Me.btGra.Location = New System.Drawing.Point(147, 235)
        Me.btGra.Name = "btGra"
        Me.btGra.Size = New System.Drawing.Size(75, 23)
        Me.btGra.TabIndex = 92
        Me.btGra.Text = "&Salvar"
        Me.btGra.UseVisualStyleBackColor = True
        '
        'btCan
        '
        Me.btCan.Location = New System.Drawing.Point(385, 235)
        Me.btCan.Name = "btCan"
        Me.btCan.Size = New System.Drawing.Size(75, 23)
        Me.btCan.TabIndex = 93
        Me.btCan.Text = "&Cancelar"
        Me.btCan.UseVisualStyleBackColor = True
        '
        'txtTitular
        '
        Me.txtTitular.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTitular.Enabled = False
        Me.txtTitular.Location = New System.Drawing.Point(108, 12)
        Me.txtTitular.Name = "txtTitular"
        Me.txtTitular.Size = New System.Drawing.Size(201, 20)
        Me.txtTitular.TabIndex = 94
        '
        'lblTitular
        '
        Me.lblTitular.AutoSize = True
        Me.lblTitular.Location = New System.Drawing.Point(13, 15)
        Me.lblTitular.Name = "lblTitular"
        Me.lblTitular.Size = New System.Drawing.Size(36, 13)
        Me.lblTitular.TabIndex = 95
        Me.lblTitular.Text = "Titular"
        '
        'txtMatricula
        '
        Me.txtMatricula.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMatricula.Enabled = False
        Me.txtMatricula.Location = New System.Drawing.Point(399, 12)
        Me.txtMatricula.Name = "txtMatricula"
        Me.txtMatricula.Size = New System.Drawing.Size(130, 20)
        Me.txtMatricula.TabIndex = 96
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(330, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 13)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "Nº Matricua"
        '
        'frmDependente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(559, 277)
        Me.Controls.Add(Me.txtMatricula)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtTitular)
        Me.Controls.Add(Me.lblTitular)
        Me.Controls.Add(Me.btCan)
        Me.Controls.Add(Me.btGra)
        Me.Controls.Add(Me.txtDataNasc)
        Me.Controls.Add(Me.txtCPF)
        Me.Controls.Add(Me.cbxSexo)
        Me.Controls.Add(Me.txtRG)
        Me.Controls.Add(Me.cbxEstadoCivil)
        Me.Controls.Add(Me.cbxParentesco)
        Me.Controls.Add(Me.cbxTipoMov)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNomeMae)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Name = "frmDependente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDependente"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDataNasc As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtCPF As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbxSexo As System.Windows.Forms.ComboBox
    Friend WithEvents txtRG As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cbxEstadoCivil As System.Windows.Forms.ComboBox
    Friend WithEvents cbxParentesco As System.Windows.Forms.ComboBox
    Friend WithEvents cbxTipoMov As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNomeMae As System.Windows.Forms.TextBox
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btGra As System.Windows.Forms.Button
    Friend WithEvents btCan As System.Windows.Forms.Button
    Friend WithEvents txtTitular As System.Windows.Forms.TextBox
    Friend WithEvents lblTitular As System.Windows.Forms.Label
    Friend WithEvents txtMatricula As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
End Namespace
