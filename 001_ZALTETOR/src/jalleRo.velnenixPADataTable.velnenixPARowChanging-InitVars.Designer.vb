Namespace ZALTETOR
Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event velnenixPARowChanging As velnenixPARowChangeEventHandler
        
        Public Event velnenixPARowChanged As velnenixPARowChangeEventHandler
        
        Public Event velnenixPARowDeleting As velnenixPARowChangeEventHandler
        
        Public Event velnenixPARowDeleted As velnenixPARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property novoCodigoIdentificacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnovoCodigoIdentificacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoFuncionarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoFuncionario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataDemissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataDemissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vigenciaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvigenciaInicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusoEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomePaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomePai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property escolaridadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnescolaridade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property racaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnraca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoDepartamento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoSecaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoSecao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property siglaOrgaoEmissorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsiglaOrgaoEmissor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ufRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnufRG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataExpedicaoRGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataExpedicaoRG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoBanco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoAgenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoAgencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroContaCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroContaCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property digitoContaCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigitoContaCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepAtendimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepAtendimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valorPlanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorPlano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoBancoDebAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoBancoDebAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoAgenciaDebAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoAgenciaDebAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property digitoAgenciaDebAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigitoAgenciaDebAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroContaCorrenteDebAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroContaCorrenteDebAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property digitoContaCorrenteDebAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndigitoContaCorrenteDebAut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property registroCartorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregistroCartorio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoTitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoTitular
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoDependenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoDependente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As velnenixPARow
            Get
                Return CType(Me.Rows(index),velnenixPARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsmbPARow(ByVal row As velnenixPARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsmbPARow( _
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
            Return New velnenixPADataTable()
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
        
    End Class
    
End Class
End Namespace
