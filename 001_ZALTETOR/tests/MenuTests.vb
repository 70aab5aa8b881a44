''' <summary>
''' The main window, frmMenu, as the program starts it.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Public Sub New()
        NovaPasta()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FecharJanelas()
    End Sub

    Private Shared Sub Gravar(ByVal matricula As String, ByVal nome As String, ByVal tipo As String)
        Dim registro As New clsPA With {.codigoTitular = matricula, .nome = nome, .codigoDependente = tipo, .status = "Pendente"}
        Assert.True(registro.Gravar("Novo"))
    End Sub

    <Fact>
    Public Sub AbreComOsMenusEListaOsBeneficiariosGravados()
        Gravar("123", "MARIA DA SILVA", "TITULAR")
        Gravar("123", "JOAO DA SILVA", "FILHO")

        Dim menu As frmMenu = Janelas.frmMenu
        menu.Show()

        Assert.Equal({"&Arquivo", "E&xportar", "&Backup", "&Enviar", "Cadastrar", "A&juda"}, menu.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
        Assert.Equal({"MARIA DA SILVA", "JOAO DA SILVA"}, Coluna(menu.VelnenixPADataGridView, 3))
        Assert.Equal({"TITULAR", "FILHO"}, Coluna(menu.VelnenixPADataGridView, 4))
    End Sub
End Class
