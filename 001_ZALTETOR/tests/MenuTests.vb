''' <summary>
''' The main window, frmMenu, as the program starts it.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Public Sub New()
        ' Each test gets a fresh folder from NovaPasta.
        NovaPasta()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    Private Shared Sub Gravar(ByVal matricula As String, ByVal nome As String, ByVal tipo As String)
        ' Inserts straight through clsPA without opening any form.
        Dim registro As New clsPA With {.codigoTitular = matricula, .nome = nome, .codigoDependente = tipo, .status = "Pendente"}
        Assert.True(registro.Gravar("Novo"))
    End Sub

    <Fact>
    Public Sub AbreComOsMenusEListaOsBeneficiariosGravados()
        Gravar("123", "MARIA DA SILVA", "TITULAR")
        Gravar("123", "JOAO DA SILVA", "FILHO")

        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()

        ' Top-level items in order, with "&" marking the access keys.
        Assert.Equal({"&Arquivo", "E&xportar", "&Backup", "&Enviar", "Cadastrar", "A&juda"}, menu.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
        ' In this grid the name is column 3 and the relationship column 4, unlike
        ' frmMovimentacao's grid, where the name is column 1.
        Assert.Equal({"MARIA DA SILVA", "JOAO DA SILVA"}, Coluna(menu.VelnenixPADataGridView, 3))
        Assert.Equal({"TITULAR", "FILHO"}, Coluna(menu.VelnenixPADataGridView, 4))
    End Sub

    <Fact>
    Public Sub DuploCliqueNaListaAbreORegistroParaAtualizar()
        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()
        menu.NovoToolStripMenuItem.PerformClick()
        MovimentacaoTests.PreencherTitular(Janelas.frmMovimentacao, "MARIA DE SOUZA", "52998224725")
        Clicar(Janelas.frmMovimentacao.btnGra)
        ' "No" answers the closing prompt of btnSai.
        Clicar(Janelas.frmMovimentacao.btnSai, "No")

        ' Double-clicking row 0 must open the record without any message box.
        Assert.Empty(Responder(Sub() DuploClique(menu.VelnenixPADataGridView, 0)))

        Dim mov As frmMovimentacao = Janelas.frmMovimentacao
        Assert.True(mov.Visible)
        Assert.Equal({"MARIA DE SOUZA", "4711", "RUA DAS FLORES"}, {mov.txtNome.Text, mov.txtMatricula.Text, mov.txtEndereco.Text})
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(mov.VelnenixPADataGridView, 1))
        ' Enabled because the loaded record is a TITULAR.
        Assert.True(mov.btnAddDep.Enabled)
        mov.txtEndereco.Text = "RUA NOVA"
        Assert.Equal({"Salvo com sucesso!"}, Clicar(mov.btnGra))
        Clicar(mov.btnSai, "No")
        ' Exactly one record is counted under "Alterado" after the change is saved.
        Assert.Equal(1, New clsPA().Total("Alterado"))
        Assert.Equal({"MARIA DE SOUZA"}, Coluna(menu.VelnenixPADataGridView, 3))
    End Sub

    <Fact>
    Public Sub ParaTxtGravaUmaLinhaPorRegistroESubstituiOArquivo()
        Gravar("123", "MARIA DA SILVA", "TITULAR")
        Gravar("123", "JOAO DA SILVA", "FILHO")
        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()
        Dim pasta As String = Environment.CurrentDirectory
        ' The export writes expPA.txt into the current directory, so the test points it at
        ' DataDirectory.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.GetData("DataDirectory")
        Try
            Assert.Equal({"Arquivo Texto gerado com sucesso."}, Clicar(menu.ParaTXTToolStripMenuItem))
            ' On the second run the file already exists, so it is deleted first, with its own
            ' message.
            Assert.Equal({"Arquivo expPA.txt excluido...", "Arquivo Texto gerado com sucesso."}, Clicar(menu.ParaTXTToolStripMenuItem))

            Dim linhas As String() = File.ReadAllLines("expPA.txt")
            Assert.Equal(2, linhas.Length)
            ' Pipe-separated: codigo 1, an empty field, then matrícula, name and relationship.
            Assert.StartsWith("1||123|MARIA DA SILVA|TITULAR|", linhas(0))
            ' One pipe per grid column, so every field is followed by a pipe.
            Assert.Equal(menu.VelnenixPADataGridView.Columns.Count, linhas(1).Count(Function(c) c = "|"c))
        Finally
            ' Restored even on failure, so later tests keep their own directory.
            Environment.CurrentDirectory = pasta
        End Try
    End Sub

    <Fact>
    Public Sub SobreMostraOsDadosDoAssemblyEFechaComOkOuEsc()
        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()
        Assert.Empty(Clicar(menu.SobreToolStripMenuItem))

        Dim sobre As frmSobre = Janelas.frmSobre
        Dim informacao As Reflection.Assembly = GetType(frmSobre).Assembly
        Assert.True(sobre.Visible)
        Assert.Equal("About App", sobre.Text)
        Assert.Equal({"App", "Version " & informacao.GetName().Version.ToString(), "App"}, {sobre.LabelProductName.Text, sobre.LabelVersion.Text, sobre.LabelCompanyName.Text})
        Assert.NotNull(sobre.LogoPictureBox.Image)
        ' OKButton is also the CancelButton, so Esc closes the box as OK does.
        Assert.Same(sobre.OKButton, sobre.CancelButton)
        sobre.OKButton.PerformClick()
        Assert.False(sobre.Visible)
    End Sub
End Class
