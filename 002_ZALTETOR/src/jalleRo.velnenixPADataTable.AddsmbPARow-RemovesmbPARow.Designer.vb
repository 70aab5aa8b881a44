Option Strict Off
Option Explicit On

Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AddsmbPARow( _
                    ByVal versao As String,  _
                    ByVal tipoServico As String,  _
                    ByVal tipoOperacao As String,  _
                    ByVal tipoIDUB As String,  _
                    ByVal codigoIDUB As String,  _
                    ByVal codigoEmpresa As String,  _
                    ByVal codigoPlano As String,  _
                    ByVal nome As String,  _
                    ByVal dataNascimento As String,  _
                    ByVal dataValidade As String,  _
                    ByVal dataAdmissao As String,  _
                    ByVal sexo As String,  _
                    ByVal estadoCivil As String,  _
                    ByVal secaoChapa As String,  _
                    ByVal carteiraProfissional As String,  _
                    ByVal serie As String,  _
                    ByVal rg As String,  _
                    ByVal cartaoNS As String,  _
                    ByVal pis As String,  _
                    ByVal cpf As String,  _
                    ByVal nomeMae As String,  _
                    ByVal coleta As String,  _
                    ByVal resgate As String,  _
                    ByVal remissao As String,  _
                    ByVal acidenteTrabalho As String,  _
                    ByVal logradouroResidencial As String,  _
                    ByVal numeroResidencial As String,  _
                    ByVal complementoResidencial As String,  _
                    ByVal bairroResidencial As String,  _
                    ByVal cidadeResidencial As String,  _
                    ByVal ufResidencial As String,  _
                    ByVal cepResidencial As String,  _
                    ByVal dddResidencial As String,  _
                    ByVal foneResidencial As String,  _
                    ByVal ramalResidencial As String,  _
                    ByVal faxResidencial As String,  _
                    ByVal logradouroComercial As String,  _
                    ByVal numeroComercial As String,  _
                    ByVal complementoComercial As String,  _
                    ByVal bairroComercial As String,  _
                    ByVal cidadeComercial As String,  _
                    ByVal ufComercial As String,  _
                    ByVal cepComercial As String,  _
                    ByVal dddComercial As String,  _
                    ByVal foneComercial As String,  _
                    ByVal ramalComercial As String,  _
                    ByVal faxComercial As String,  _
                    ByVal novoCodigoIdentificacao As String,  _
                    ByVal tipoFuncionario As String,  _
                    ByVal dataDemissao As String,  _
                    ByVal vigenciaInicial As String,  _
                    ByVal usoEmpresa As String,  _
                    ByVal nomePai As String,  _
                    ByVal escolaridade As String,  _
                    ByVal raca As String,  _
                    ByVal codigoDepartamento As String,  _
                    ByVal codigoSecao As String,  _
                    ByVal codigoUP As String,  _
                    ByVal siglaOrgaoEmissor As String,  _
                    ByVal ufRG As String,  _
                    ByVal dataExpedicaoRG As String,  _
                    ByVal codigoBanco As String,  _
                    ByVal codigoAgencia As String,  _
                    ByVal numeroContaCorrente As String,  _
                    ByVal digitoContaCorrente As String,  _
                    ByVal cepAtendimento As String,  _
                    ByVal valorPlano As String,  _
                    ByVal codigoBancoDebAut As String,  _
                    ByVal codigoAgenciaDebAut As String,  _
                    ByVal digitoAgenciaDebAut As String,  _
                    ByVal numeroContaCorrenteDebAut As String,  _
                    ByVal digitoContaCorrenteDebAut As String,  _
                    ByVal registroCartorio As String,  _
                    ByVal codigoTitular As String,  _
                    ByVal codigoDependente As String) As velnenixPARow
            Dim rowsmbPARow As velnenixPARow = CType(Me.NewRow,velnenixPARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, versao, tipoServico, tipoOperacao, tipoIDUB, codigoIDUB, codigoEmpresa, codigoPlano, nome, dataNascimento, dataValidade, dataAdmissao, sexo, estadoCivil, secaoChapa, carteiraProfissional, serie, rg, cartaoNS, pis, cpf, nomeMae, coleta, resgate, remissao, acidenteTrabalho, logradouroResidencial, numeroResidencial, complementoResidencial, bairroResidencial, cidadeResidencial, ufResidencial, cepResidencial, dddResidencial, foneResidencial, ramalResidencial, faxResidencial, logradouroComercial, numeroComercial, complementoComercial, bairroComercial, cidadeComercial, ufComercial, cepComercial, dddComercial, foneComercial, ramalComercial, faxComercial, novoCodigoIdentificacao, tipoFuncionario, dataDemissao, vigenciaInicial, usoEmpresa, nomePai, escolaridade, raca, codigoDepartamento, codigoSecao, codigoUP, siglaOrgaoEmissor, ufRG, dataExpedicaoRG, codigoBanco, codigoAgencia, numeroContaCorrente, digitoContaCorrente, cepAtendimento, valorPlano, codigoBancoDebAut, codigoAgenciaDebAut, digitoAgenciaDebAut, numeroContaCorrenteDebAut, digitoContaCorrenteDebAut, registroCartorio, codigoTitular, codigoDependente}
            rowsmbPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsmbPARow)
            Return rowsmbPARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycodigo(ByVal codigo As Integer) As velnenixPARow
            Return CType(Me.Rows.Find(New Object() {codigo}),velnenixPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As velnenixPADataTable = CType(MyBase.Clone,velnenixPADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New velnenixPADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncodigo = MyBase.Columns("codigo")
            Me.columnversao = MyBase.Columns("versao")
            Me.columntipoServico = MyBase.Columns("tipoServico")
            Me.columntipoOperacao = MyBase.Columns("tipoOperacao")
            Me.columntipoIDUB = MyBase.Columns("tipoIDUB")
            Me.columncodigoIDUB = MyBase.Columns("codigoIDUB")
            Me.columncodigoEmpresa = MyBase.Columns("codigoEmpresa")
            Me.columncodigoPlano = MyBase.Columns("codigoPlano")
            Me.columnnome = MyBase.Columns("nome")
            Me.columndataNascimento = MyBase.Columns("dataNascimento")
            Me.columndataValidade = MyBase.Columns("dataValidade")
            Me.columndataAdmissao = MyBase.Columns("dataAdmissao")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnestadoCivil = MyBase.Columns("estadoCivil")
            Me.columnsecaoChapa = MyBase.Columns("secaoChapa")
            Me.columncarteiraProfissional = MyBase.Columns("carteiraProfissional")
            Me.columnserie = MyBase.Columns("serie")
            Me.columnrg = MyBase.Columns("rg")
            Me.columncartaoNS = MyBase.Columns("cartaoNS")
            Me.columnpis = MyBase.Columns("pis")
            Me.columncpf = MyBase.Columns("cpf")
            Me.columnnomeMae = MyBase.Columns("nomeMae")
            Me.columncoleta = MyBase.Columns("coleta")
            Me.columnresgate = MyBase.Columns("resgate")
            Me.columnremissao = MyBase.Columns("remissao")
            Me.columnacidenteTrabalho = MyBase.Columns("acidenteTrabalho")
            Me.columnlogradouroResidencial = MyBase.Columns("logradouroResidencial")
            Me.columnnumeroResidencial = MyBase.Columns("numeroResidencial")
            Me.columncomplementoResidencial = MyBase.Columns("complementoResidencial")
            Me.columnbairroResidencial = MyBase.Columns("bairroResidencial")
            Me.columncidadeResidencial = MyBase.Columns("cidadeResidencial")
            Me.columnufResidencial = MyBase.Columns("ufResidencial")
            Me.columncepResidencial = MyBase.Columns("cepResidencial")
            Me.columndddResidencial = MyBase.Columns("dddResidencial")
            Me.columnfoneResidencial = MyBase.Columns("foneResidencial")
            Me.columnramalResidencial = MyBase.Columns("ramalResidencial")
            Me.columnfaxResidencial = MyBase.Columns("faxResidencial")
            Me.columnlogradouroComercial = MyBase.Columns("logradouroComercial")
            Me.columnnumeroComercial = MyBase.Columns("numeroComercial")
            Me.columncomplementoComercial = MyBase.Columns("complementoComercial")
            Me.columnbairroComercial = MyBase.Columns("bairroComercial")
            Me.columncidadeComercial = MyBase.Columns("cidadeComercial")
            Me.columnufComercial = MyBase.Columns("ufComercial")
            Me.columncepComercial = MyBase.Columns("cepComercial")
            Me.columndddComercial = MyBase.Columns("dddComercial")
            Me.columnfoneComercial = MyBase.Columns("foneComercial")
            Me.columnramalComercial = MyBase.Columns("ramalComercial")
            Me.columnfaxComercial = MyBase.Columns("faxComercial")
            Me.columnnovoCodigoIdentificacao = MyBase.Columns("novoCodigoIdentificacao")
            Me.columntipoFuncionario = MyBase.Columns("tipoFuncionario")
            Me.columndataDemissao = MyBase.Columns("dataDemissao")
            Me.columnvigenciaInicial = MyBase.Columns("vigenciaInicial")
            Me.columnusoEmpresa = MyBase.Columns("usoEmpresa")
            Me.columnnomePai = MyBase.Columns("nomePai")
            Me.columnescolaridade = MyBase.Columns("escolaridade")
            Me.columnraca = MyBase.Columns("raca")
            Me.columncodigoDepartamento = MyBase.Columns("codigoDepartamento")
            Me.columncodigoSecao = MyBase.Columns("codigoSecao")
            Me.columncodigoUP = MyBase.Columns("codigoUP")
            Me.columnsiglaOrgaoEmissor = MyBase.Columns("siglaOrgaoEmissor")
            Me.columnufRG = MyBase.Columns("ufRG")
            Me.columndataExpedicaoRG = MyBase.Columns("dataExpedicaoRG")
            Me.columncodigoBanco = MyBase.Columns("codigoBanco")
            Me.columncodigoAgencia = MyBase.Columns("codigoAgencia")
            Me.columnnumeroContaCorrente = MyBase.Columns("numeroContaCorrente")
            Me.columndigitoContaCorrente = MyBase.Columns("digitoContaCorrente")
            Me.columncepAtendimento = MyBase.Columns("cepAtendimento")
            Me.columnvalorPlano = MyBase.Columns("valorPlano")
            Me.columncodigoBancoDebAut = MyBase.Columns("codigoBancoDebAut")
            Me.columncodigoAgenciaDebAut = MyBase.Columns("codigoAgenciaDebAut")
            Me.columndigitoAgenciaDebAut = MyBase.Columns("digitoAgenciaDebAut")
            Me.columnnumeroContaCorrenteDebAut = MyBase.Columns("numeroContaCorrenteDebAut")
            Me.columndigitoContaCorrenteDebAut = MyBase.Columns("digitoContaCorrenteDebAut")
            Me.columnregistroCartorio = MyBase.Columns("registroCartorio")
            Me.columncodigoTitular = MyBase.Columns("codigoTitular")
            Me.columncodigoDependente = MyBase.Columns("codigoDependente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncodigo = New Global.System.Data.DataColumn("codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigo)
            Me.columnversao = New Global.System.Data.DataColumn("versao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversao)
            Me.columntipoServico = New Global.System.Data.DataColumn("tipoServico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoServico)
            Me.columntipoOperacao = New Global.System.Data.DataColumn("tipoOperacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoOperacao)
            Me.columntipoIDUB = New Global.System.Data.DataColumn("tipoIDUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoIDUB)
            Me.columncodigoIDUB = New Global.System.Data.DataColumn("codigoIDUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoIDUB)
            Me.columncodigoEmpresa = New Global.System.Data.DataColumn("codigoEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoEmpresa)
            Me.columncodigoPlano = New Global.System.Data.DataColumn("codigoPlano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoPlano)
            Me.columnnome = New Global.System.Data.DataColumn("nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnome)
            Me.columndataNascimento = New Global.System.Data.DataColumn("dataNascimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataNascimento)
            Me.columndataValidade = New Global.System.Data.DataColumn("dataValidade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataValidade)
            Me.columndataAdmissao = New Global.System.Data.DataColumn("dataAdmissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataAdmissao)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columnestadoCivil = New Global.System.Data.DataColumn("estadoCivil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestadoCivil)
            Me.columnsecaoChapa = New Global.System.Data.DataColumn("secaoChapa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecaoChapa)
            Me.columncarteiraProfissional = New Global.System.Data.DataColumn("carteiraProfissional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarteiraProfissional)
            Me.columnserie = New Global.System.Data.DataColumn("serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserie)
            Me.columnrg = New Global.System.Data.DataColumn("rg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrg)
            Me.columncartaoNS = New Global.System.Data.DataColumn("cartaoNS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncartaoNS)
            Me.columnpis = New Global.System.Data.DataColumn("pis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpis)
            Me.columncpf = New Global.System.Data.DataColumn("cpf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpf)
            Me.columnnomeMae = New Global.System.Data.DataColumn("nomeMae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomeMae)
            Me.columncoleta = New Global.System.Data.DataColumn("coleta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoleta)
            Me.columnresgate = New Global.System.Data.DataColumn("resgate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresgate)
            Me.columnremissao = New Global.System.Data.DataColumn("remissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremissao)
            Me.columnacidenteTrabalho = New Global.System.Data.DataColumn("acidenteTrabalho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacidenteTrabalho)
            Me.columnlogradouroResidencial = New Global.System.Data.DataColumn("logradouroResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouroResidencial)
            Me.columnnumeroResidencial = New Global.System.Data.DataColumn("numeroResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroResidencial)
            Me.columncomplementoResidencial = New Global.System.Data.DataColumn("complementoResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplementoResidencial)
            Me.columnbairroResidencial = New Global.System.Data.DataColumn("bairroResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairroResidencial)
            Me.columncidadeResidencial = New Global.System.Data.DataColumn("cidadeResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidadeResidencial)
            Me.columnufResidencial = New Global.System.Data.DataColumn("ufResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnufResidencial)
            Me.columncepResidencial = New Global.System.Data.DataColumn("cepResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepResidencial)
            Me.columndddResidencial = New Global.System.Data.DataColumn("dddResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndddResidencial)
            Me.columnfoneResidencial = New Global.System.Data.DataColumn("foneResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoneResidencial)
            Me.columnramalResidencial = New Global.System.Data.DataColumn("ramalResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnramalResidencial)
            Me.columnfaxResidencial = New Global.System.Data.DataColumn("faxResidencial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxResidencial)
            Me.columnlogradouroComercial = New Global.System.Data.DataColumn("logradouroComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogradouroComercial)
            Me.columnnumeroComercial = New Global.System.Data.DataColumn("numeroComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroComercial)
            Me.columncomplementoComercial = New Global.System.Data.DataColumn("complementoComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplementoComercial)
            Me.columnbairroComercial = New Global.System.Data.DataColumn("bairroComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbairroComercial)
            Me.columncidadeComercial = New Global.System.Data.DataColumn("cidadeComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncidadeComercial)
            Me.columnufComercial = New Global.System.Data.DataColumn("ufComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnufComercial)
            Me.columncepComercial = New Global.System.Data.DataColumn("cepComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepComercial)
            Me.columndddComercial = New Global.System.Data.DataColumn("dddComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndddComercial)
            Me.columnfoneComercial = New Global.System.Data.DataColumn("foneComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoneComercial)
            Me.columnramalComercial = New Global.System.Data.DataColumn("ramalComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnramalComercial)
            Me.columnfaxComercial = New Global.System.Data.DataColumn("faxComercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxComercial)
            Me.columnnovoCodigoIdentificacao = New Global.System.Data.DataColumn("novoCodigoIdentificacao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnovoCodigoIdentificacao)
            Me.columntipoFuncionario = New Global.System.Data.DataColumn("tipoFuncionario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoFuncionario)
            Me.columndataDemissao = New Global.System.Data.DataColumn("dataDemissao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataDemissao)
            Me.columnvigenciaInicial = New Global.System.Data.DataColumn("vigenciaInicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvigenciaInicial)
            Me.columnusoEmpresa = New Global.System.Data.DataColumn("usoEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusoEmpresa)
            Me.columnnomePai = New Global.System.Data.DataColumn("nomePai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomePai)
            Me.columnescolaridade = New Global.System.Data.DataColumn("escolaridade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnescolaridade)
            Me.columnraca = New Global.System.Data.DataColumn("raca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnraca)
            Me.columncodigoDepartamento = New Global.System.Data.DataColumn("codigoDepartamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoDepartamento)
            Me.columncodigoSecao = New Global.System.Data.DataColumn("codigoSecao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoSecao)
            Me.columncodigoUP = New Global.System.Data.DataColumn("codigoUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoUP)
            Me.columnsiglaOrgaoEmissor = New Global.System.Data.DataColumn("siglaOrgaoEmissor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsiglaOrgaoEmissor)
            Me.columnufRG = New Global.System.Data.DataColumn("ufRG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnufRG)
            Me.columndataExpedicaoRG = New Global.System.Data.DataColumn("dataExpedicaoRG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataExpedicaoRG)
            Me.columncodigoBanco = New Global.System.Data.DataColumn("codigoBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoBanco)
            Me.columncodigoAgencia = New Global.System.Data.DataColumn("codigoAgencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoAgencia)
            Me.columnnumeroContaCorrente = New Global.System.Data.DataColumn("numeroContaCorrente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroContaCorrente)
            Me.columndigitoContaCorrente = New Global.System.Data.DataColumn("digitoContaCorrente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigitoContaCorrente)
            Me.columncepAtendimento = New Global.System.Data.DataColumn("cepAtendimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepAtendimento)
            Me.columnvalorPlano = New Global.System.Data.DataColumn("valorPlano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalorPlano)
            Me.columncodigoBancoDebAut = New Global.System.Data.DataColumn("codigoBancoDebAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoBancoDebAut)
            Me.columncodigoAgenciaDebAut = New Global.System.Data.DataColumn("codigoAgenciaDebAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoAgenciaDebAut)
            Me.columndigitoAgenciaDebAut = New Global.System.Data.DataColumn("digitoAgenciaDebAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigitoAgenciaDebAut)
            Me.columnnumeroContaCorrenteDebAut = New Global.System.Data.DataColumn("numeroContaCorrenteDebAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeroContaCorrenteDebAut)
            Me.columndigitoContaCorrenteDebAut = New Global.System.Data.DataColumn("digitoContaCorrenteDebAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndigitoContaCorrenteDebAut)
            Me.columnregistroCartorio = New Global.System.Data.DataColumn("registroCartorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregistroCartorio)
            Me.columncodigoTitular = New Global.System.Data.DataColumn("codigoTitular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoTitular)
            Me.columncodigoDependente = New Global.System.Data.DataColumn("codigoDependente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodigoDependente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncodigo}, true))
            Me.columncodigo.AutoIncrement = true
            Me.columncodigo.AllowDBNull = false
            Me.columncodigo.Unique = true
            Me.columnversao.MaxLength = 50
            Me.columntipoServico.MaxLength = 50
            Me.columntipoOperacao.MaxLength = 50
            Me.columntipoIDUB.MaxLength = 50
            Me.columncodigoIDUB.MaxLength = 50
            Me.columncodigoEmpresa.MaxLength = 50
            Me.columncodigoPlano.MaxLength = 50
            Me.columnnome.MaxLength = 60
            Me.columndataNascimento.MaxLength = 50
            Me.columndataValidade.MaxLength = 50
            Me.columndataAdmissao.MaxLength = 50
            Me.columnsexo.MaxLength = 50
            Me.columnestadoCivil.MaxLength = 50
            Me.columnsecaoChapa.MaxLength = 50
            Me.columncarteiraProfissional.MaxLength = 50
            Me.columnserie.MaxLength = 50
            Me.columnrg.MaxLength = 50
            Me.columncartaoNS.MaxLength = 50
            Me.columnpis.MaxLength = 50
            Me.columncpf.MaxLength = 50
            Me.columnnomeMae.MaxLength = 50
            Me.columncoleta.MaxLength = 50
            Me.columnresgate.MaxLength = 50
            Me.columnremissao.MaxLength = 50
            Me.columnacidenteTrabalho.MaxLength = 50
            Me.columnlogradouroResidencial.MaxLength = 50
            Me.columnnumeroResidencial.MaxLength = 50
            Me.columncomplementoResidencial.MaxLength = 50
            Me.columnbairroResidencial.MaxLength = 50
            Me.columncidadeResidencial.MaxLength = 50
            Me.columnufResidencial.MaxLength = 50
            Me.columncepResidencial.MaxLength = 50
            Me.columndddResidencial.MaxLength = 50
            Me.columnfoneResidencial.MaxLength = 50
            Me.columnramalResidencial.MaxLength = 50
            Me.columnfaxResidencial.MaxLength = 50
            Me.columnlogradouroComercial.MaxLength = 50
            Me.columnnumeroComercial.MaxLength = 50
            Me.columncomplementoComercial.MaxLength = 50
            Me.columnbairroComercial.MaxLength = 50
            Me.columncidadeComercial.MaxLength = 50
            Me.columnufComercial.MaxLength = 50
            Me.columncepComercial.MaxLength = 50
            Me.columndddComercial.MaxLength = 50
            Me.columnfoneComercial.MaxLength = 50
            Me.columnramalComercial.MaxLength = 50
            Me.columnfaxComercial.MaxLength = 50
            Me.columnnovoCodigoIdentificacao.MaxLength = 50
            Me.columntipoFuncionario.MaxLength = 50
            Me.columndataDemissao.MaxLength = 50
            Me.columnvigenciaInicial.MaxLength = 50
            Me.columnusoEmpresa.MaxLength = 50
            Me.columnnomePai.MaxLength = 50
            Me.columnescolaridade.MaxLength = 50
            Me.columnraca.MaxLength = 50
            Me.columncodigoDepartamento.MaxLength = 50
            Me.columncodigoSecao.MaxLength = 50
            Me.columncodigoUP.MaxLength = 50
            Me.columnsiglaOrgaoEmissor.MaxLength = 50
            Me.columnufRG.MaxLength = 50
            Me.columndataExpedicaoRG.MaxLength = 50
            Me.columncodigoBanco.MaxLength = 50
            Me.columncodigoAgencia.MaxLength = 50
            Me.columnnumeroContaCorrente.MaxLength = 50
            Me.columndigitoContaCorrente.MaxLength = 50
            Me.columncepAtendimento.MaxLength = 50
            Me.columnvalorPlano.MaxLength = 50
            Me.columncodigoBancoDebAut.MaxLength = 50
            Me.columncodigoAgenciaDebAut.MaxLength = 50
            Me.columndigitoAgenciaDebAut.MaxLength = 50
            Me.columnnumeroContaCorrenteDebAut.MaxLength = 50
            Me.columndigitoContaCorrenteDebAut.MaxLength = 50
            Me.columnregistroCartorio.MaxLength = 50
            Me.columncodigoTitular.MaxLength = 50
            Me.columncodigoDependente.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsmbPARow() As velnenixPARow
            Return CType(Me.NewRow,velnenixPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New velnenixPARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(velnenixPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.velnenixPARowChangedEvent) Is Nothing) Then
                RaiseEvent velnenixPARowChanged(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.velnenixPARowChangingEvent) Is Nothing) Then
                RaiseEvent velnenixPARowChanging(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.velnenixPARowDeletedEvent) Is Nothing) Then
                RaiseEvent velnenixPARowDeleted(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.velnenixPARowDeletingEvent) Is Nothing) Then
                RaiseEvent velnenixPARowDeleting(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesmbPARow(ByVal row As velnenixPARow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
