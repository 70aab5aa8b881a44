''' <summary>
''' The rules with which frmMovimentacao and frmDependente check a record before it is stored.
''' </summary>
Public Class ValidarTests

    ''' <summary>
    ''' Cases: a valid CPF, each of its two check digits wrong, all digits equal, and the valid
    ''' digits without dots and dash. The last case is refused, so the CPF must come formatted.
    ''' </summary>
    <Theory>
    <InlineData("529.982.247-25", True)>
    <InlineData("529.982.247-35", False)>
    <InlineData("529.982.247-24", False)>
    <InlineData("111.111.111-11", False)>
    <InlineData("52998224725", False)>
    Public Sub CpfConfereOsDigitosEAForma(ByVal cpf As String, ByVal valido As Boolean)
        Dim validar As New clsValidar
        Assert.Equal(valido, validar.ValidarCPF(cpf))
        ' erros stays Nothing after a passing check. After a failing check, the first line of
        ' erros (lines are split on CR) is the CPF message.
        Assert.Equal(If(valido, Nothing, "CPF: CPF inválido"), validar.erros?.Split(vbCr(0))(0))
    End Sub

    ''' <summary>
    ''' Passing checks leave erros Nothing, and each failing check adds one line, in call order. The
    ''' values refused here are blanks, a leading dot, fewer characters than the minimum, a length
    ''' outside 6..35, and an empty date mask. Empty lines and lines starting with "=" are left out
    ''' of the comparison.
    ''' </summary>
    <Fact>
    Public Sub CampoObrigatorioTamanhoEDataPassamOuJuntamOsErros()
        Dim validar As New clsValidar
        Assert.True(validar.ValidarCampoObrigatorio("MARIA", "Nome", 5))
        Assert.True(validar.ValidarTamanho("MARIA", "Nome", 35, 5))
        Assert.True(validar.ValidarData("01/02/1980", "Data"))
        Assert.Null(validar.erros)

        Assert.False(validar.ValidarCampoObrigatorio("  ", "Vazio", 0))
        Assert.False(validar.ValidarCampoObrigatorio(".MARIA", "Ponto", 0))
        Assert.False(validar.ValidarCampoObrigatorio("MARIA", "Curto", 6))
        Assert.False(validar.ValidarTamanho("MARIA", "Pequeno", 35, 6))
        Assert.False(validar.ValidarTamanho(New String("X"c, 36), "Grande", 35, 6))
        Assert.False(validar.ValidarData("  /  /", "Data"))
        Assert.Equal({"Vazio: Campo obrigatório ou preenchimento inválido", "Ponto: Campo obrigatório ou preenchimento inválido",
                      "Curto: Campo obrigatório ou preenchimento inválido", "Pequeno: Qtd caracter no máximo de 35 e mínimo de 6",
                      "Grande: Qtd caracter no máximo de 35 e mínimo de 6", "Data: Data inválida"},
                     validar.erros.Split(vbCr(0)).Where(Function(linha) linha <> "" AndAlso Not linha.StartsWith("=")))
    End Sub
End Class
