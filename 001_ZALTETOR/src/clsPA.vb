' Keeps one velnenixPA row in memory as String fields and moves it to and from the Access file
' named in conexao through the Jet OLE DB provider. A caller either loads a row with CarregaDados,
' matched by codigoTitular and nome, or sets the properties directly. The caller then calls Gravar
' with "Novo" to insert, or with any other action to update the row whose key is in codigo. An
' insert stores the new key in codigo, so a second Gravar on the same object rewrites that row
' instead of adding another. Every statement is built by string concatenation, with Aspas doubling
' quotes inside values and Colchetes bracketing names. Failures end in a message box and a False
' return, except in Total, which returns 0 without a message.
Imports System.Data.OleDb
Imports System.Windows.Forms

Namespace ZALTETOR
''' <summary>
''' Holds one velnenixPA record as plain String properties, whatever the column types are. Gravar writes
''' the record, and CarregaDados reads one back. The class also adds rows to lookup tables, exports
''' data and counts records by status. Every value reaches SQL as a quoted text literal.
''' </summary>
Public Class clsPA

    ''' <summary>
    ''' Shared by both Gravar overloads, and each one assigns it before running it. CarregaDados,
    ''' ExportarDados2 and Total declare their own local sql, which hides this field inside those
    ''' methods.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' ADO.NET replaces |DataDirectory| with the application's data directory, so the mdb file is
    ''' found there. Every method that reaches the database builds a fresh OleDbConnection from this
    ''' string; no connection object is kept between calls.
    ''' </summary>
    Dim conexao As String = "provider = microsoft.jet.oledb.4.0; data source = |DataDirectory|\smbdb.mdb"
    Dim objdt As New DataTable
    Dim dtrw As DataRow
    ''' <summary>
    ''' Reused by CarregaDados and Total. Both clear it and then fill a table named velnenixPA, so objdt
    ''' and dtrw always refer to the result of the latest of those calls.
    ''' </summary>
    Dim objds As New DataSet
    ''' <summary>
    ''' ExportarDados declares its own local i and j, so its loops never change this field.
    ''' </summary>
    Dim i As Integer = 0


    ''' <summary>
    ''' There is one backing field per velnenixPA column, named after that column. Gravar and
    ''' CarregaDados read and write these fields directly rather than through the properties. The
    ''' only exception is status, which the update path of Gravar reads and sets through its
    ''' property.
    ''' </summary>
    Dim m_codigo As String
    Dim m_versao As String
    Dim m_tipoServico As String
    Dim m_tipoOperacao As String
    Dim m_tipoIDUB As String
    Dim m_codigoIDUB As String
    Dim m_codigoEmpresa As String
    Dim m_codigoTitular As String
    Dim m_codigoDependente As String
    Dim m_codigoPlano As String
    Dim m_nome As String
    Dim m_dataNascimento As String
    Dim m_dataValidade As String
    Dim m_dataAdmissao As String
    Dim m_sexo As String
    Dim m_estadoCivil As String
    Dim m_secaoChapa As String
    Dim m_carteiraProfissional As String
    Dim m_serie As String
    Dim m_rg As String
    Dim m_cartaoNS As String
    Dim m_pis As String
    Dim m_cpf As String
    Dim m_nomeMae As String
    Dim m_coleta As String
    Dim m_resgate As String
    Dim m_remissao As String
    Dim m_acidenteTrabalho As String
    Dim m_logradouroResidencial As String
    Dim m_numeroResidencial As String
    Dim m_complementoResidencial As String
    Dim m_bairroResidencial As String
    Dim m_cidadeResidencial As String
    Dim m_ufResidencial As String
    Dim m_cepResidencial As String
    Dim m_dddResidencial As String
    Dim m_foneResidencial As String
    Dim m_ramalResidencial As String
    Dim m_faxResidencial As String
    Dim m_logradouroComercial As String
    Dim m_numeroComercial As String
    Dim m_complementoComercial As String
    Dim m_bairroComercial As String
    Dim m_cidadeComercial As String
    Dim m_ufComercial As String
    Dim m_cepComercial As String
    Dim m_dddComercial As String
    Dim m_foneComercial As String
    Dim m_ramalComercial As String
    Dim m_faxComercial As String
    Dim m_novoCodigoIdentificacao As String
    Dim m_tipoFuncionario As String
    Dim m_dataDemissao As String
    Dim m_vigenciaInicial As String
    Dim m_usoEmpresa As String
    Dim m_nomePai As String
    Dim m_escolaridade As String
    Dim m_raca As String
    Dim m_codigoDepartamento As String
    Dim m_codigoSecao As String
    Dim m_codigoUP As String
    Dim m_siglaOrgaoEmissor As String
    Dim m_ufRG As String
    Dim m_dataExpedicaoRG As String
    Dim m_codigoBanco As String
    Dim m_codigoAgencia As String
    Dim m_numeroContaCorrente As String
    Dim m_digitoContaCorrente As String
    Dim m_cepAtendimento As String
    Dim m_valorPlano As String
    Dim m_codigoBancoDebAut As String
    Dim m_codigoAgenciaDebAut As String
    Dim m_digitoAgenciaDebAut As String
    Dim m_numeroContaCorrenteDebAut As String
    Dim m_digitoContaCorrenteDebAut As String
    Dim m_registroCartorio As String
    Dim m_status As String

    ''' <summary>
    ''' This is the record key. CarregaDados fills it, the insert path of Gravar sets it to the new
    ''' row's key, and the update path uses it through Val to pick the row to rewrite.
    ''' </summary>
    Property codigo() As String
        Get
            Return m_codigo
        End Get
        Set(ByVal value As String)
            m_codigo = value
        End Set
    End Property

    Property versao() As String
        Get
            Return m_versao
        End Get
        Set(ByVal value As String)
            m_versao = value
        End Set
    End Property

    Property tipoServico() As String
        Get
            Return m_tipoServico
        End Get
        Set(ByVal value As String)
            m_tipoServico = value
        End Set
    End Property

    Property tipoOperacao() As String
        Get
            Return m_tipoOperacao
        End Get
        Set(ByVal value As String)
            m_tipoOperacao = value
        End Set
    End Property

    Property tipoIDUB() As String
        Get
            Return m_tipoIDUB
        End Get
        Set(ByVal value As String)
            m_tipoIDUB = value
        End Set
    End Property

    Property codigoIDUB() As String
        Get
            Return m_codigoIDUB
        End Get
        Set(ByVal value As String)
            m_codigoIDUB = value
        End Set
    End Property

    Property codigoEmpresa() As String
        Get
            Return m_codigoEmpresa
        End Get
        Set(ByVal value As String)
            m_codigoEmpresa = value
        End Set
    End Property

    Property codigoTitular() As String
        Get
            Return m_codigoTitular
        End Get
        Set(ByVal value As String)
            m_codigoTitular = value
        End Set
    End Property

    Property codigoDependente() As String
        Get
            Return m_codigoDependente
        End Get
        Set(ByVal value As String)
            m_codigoDependente = value
        End Set
    End Property

    Property codigoPlano() As String
        Get
            Return m_codigoPlano
        End Get
        Set(ByVal value As String)
            m_codigoPlano = value
        End Set
    End Property

    Property nome() As String
        Get
            Return m_nome
        End Get
        Set(ByVal value As String)
            m_nome = value
        End Set
    End Property

    ''' <summary>
    ''' Dates are held as text. CarregaDados stores whatever the column holds after conversion to
    ''' String, and Gravar sends this string back inside quotes, for example dataNascimento =
    ''' '01/02/1990'.
    ''' </summary>
    Property dataNascimento() As String
        Get
            Return m_dataNascimento
        End Get
        Set(ByVal value As String)
            m_dataNascimento = value
        End Set
    End Property

    Property dataValidade() As String
        Get
            Return m_dataValidade
        End Get
        Set(ByVal value As String)
            m_dataValidade = value
        End Set
    End Property

    Property dataAdmissao() As String
        Get
            Return m_dataAdmissao
        End Get
        Set(ByVal value As String)
            m_dataAdmissao = value
        End Set
    End Property

    Property sexo() As String
        Get
            Return m_sexo
        End Get
        Set(ByVal value As String)
            m_sexo = value
        End Set
    End Property

    Property estadoCivil() As String
        Get
            Return m_estadoCivil
        End Get
        Set(ByVal value As String)
            m_estadoCivil = value
        End Set
    End Property

    Property secaoChapa() As String
        Get
            Return m_secaoChapa
        End Get
        Set(ByVal value As String)
            m_secaoChapa = value
        End Set
    End Property

    Property carteiraProfissional() As String
        Get
            Return m_carteiraProfissional
        End Get
        Set(ByVal value As String)
            m_carteiraProfissional = value
        End Set
    End Property

    Property serie() As String
        Get
            Return m_serie
        End Get
        Set(ByVal value As String)
            m_serie = value
        End Set
    End Property

    Property rg() As String
        Get
            Return m_rg
        End Get
        Set(ByVal value As String)
            m_rg = value
        End Set
    End Property

    Property cartaoNS() As String
        Get
            Return m_cartaoNS
        End Get
        Set(ByVal value As String)
            m_cartaoNS = value
        End Set
    End Property

    Property pis() As String
        Get
            Return m_pis
        End Get
        Set(ByVal value As String)
            m_pis = value
        End Set
    End Property

    Property cpf() As String
        Get
            Return m_cpf
        End Get
        Set(ByVal value As String)
            m_cpf = value
        End Set
    End Property

    Property nomeMae() As String
        Get
            Return m_nomeMae
        End Get
        Set(ByVal value As String)
            m_nomeMae = value
        End Set
    End Property

    Property coleta() As String
        Get
            Return m_coleta
        End Get
        Set(ByVal value As String)
            m_coleta = value
        End Set
    End Property

    Property resgate() As String
        Get
            Return m_resgate
        End Get
        Set(ByVal value As String)
            m_resgate = value
        End Set
    End Property

    Property remissao() As String
        Get
            Return m_remissao
        End Get
        Set(ByVal value As String)
            m_remissao = value
        End Set
    End Property

    Property acidenteTrabalho() As String
        Get
            Return m_acidenteTrabalho
        End Get
        Set(ByVal value As String)
            m_acidenteTrabalho = value
        End Set
    End Property

    Property logradouroResidencial() As String
        Get
            Return m_logradouroResidencial
        End Get
        Set(ByVal value As String)
            m_logradouroResidencial = value
        End Set
    End Property

    Property numeroResidencial() As String
        Get
            Return m_numeroResidencial
        End Get
        Set(ByVal value As String)
            m_numeroResidencial = value
        End Set
    End Property

    Property complementoResidencial() As String
        Get
            Return m_complementoResidencial
        End Get
        Set(ByVal value As String)
            m_complementoResidencial = value
        End Set
    End Property

    Property bairroResidencial() As String
        Get
            Return m_bairroResidencial
        End Get
        Set(ByVal value As String)
            m_bairroResidencial = value
        End Set
    End Property

    Property cidadeResidencial() As String
        Get
            Return m_cidadeResidencial
        End Get
        Set(ByVal value As String)
            m_cidadeResidencial = value
        End Set
    End Property

    Property ufResidencial() As String
        Get
            Return m_ufResidencial
        End Get
        Set(ByVal value As String)
            m_ufResidencial = value
        End Set
    End Property

    Property cepResidencial() As String
        Get
            Return m_cepResidencial
        End Get
        Set(ByVal value As String)
            m_cepResidencial = value
        End Set
    End Property

    Property dddResidencial() As String
        Get
            Return m_dddResidencial
        End Get
        Set(ByVal value As String)
            m_dddResidencial = value
        End Set
    End Property

    Property foneResidencial() As String
        Get
            Return m_foneResidencial
        End Get
        Set(ByVal value As String)
            m_foneResidencial = value
        End Set
    End Property

    Property ramalResidencial() As String
        Get
            Return m_ramalResidencial
        End Get
        Set(ByVal value As String)
            m_ramalResidencial = value
        End Set
    End Property

    Property faxResidencial() As String
        Get
            Return m_faxResidencial
        End Get
        Set(ByVal value As String)
            m_faxResidencial = value
        End Set
    End Property

    Property logradouroComercial() As String
        Get
            Return m_logradouroComercial
        End Get
        Set(ByVal value As String)
            m_logradouroComercial = value
        End Set
    End Property

    Property numeroComercial() As String
        Get
            Return m_numeroComercial
        End Get
        Set(ByVal value As String)
            m_numeroComercial = value
        End Set
    End Property

    Property complementoComercial() As String
        Get
            Return m_complementoComercial
        End Get
        Set(ByVal value As String)
            m_complementoComercial = value
        End Set
    End Property

    Property bairroComercial() As String
        Get
            Return m_bairroComercial
        End Get
        Set(ByVal value As String)
            m_bairroComercial = value
        End Set
    End Property

    Property cidadeComercial() As String
        Get
            Return m_cidadeComercial
        End Get
        Set(ByVal value As String)
            m_cidadeComercial = value
        End Set
    End Property

    Property ufComercial() As String
        Get
            Return m_ufComercial
        End Get
        Set(ByVal value As String)
            m_ufComercial = value
        End Set
    End Property

    Property cepComercial() As String
        Get
            Return m_cepComercial
        End Get
        Set(ByVal value As String)
            m_cepComercial = value
        End Set
    End Property

    Property dddComercial() As String
        Get
            Return m_dddComercial
        End Get
        Set(ByVal value As String)
            m_dddComercial = value
        End Set
    End Property

    Property foneComercial() As String
        Get
            Return m_foneComercial
        End Get
        Set(ByVal value As String)
            m_foneComercial = value
        End Set
    End Property

    Property ramalComercial() As String
        Get
            Return m_ramalComercial
        End Get
        Set(ByVal value As String)
            m_ramalComercial = value
        End Set
    End Property

    Property faxComercial() As String
        Get
            Return m_faxComercial
        End Get
        Set(ByVal value As String)
            m_faxComercial = value
        End Set
    End Property

    Property novoCodigoIdentificacao() As String
        Get
            Return m_novoCodigoIdentificacao
        End Get
        Set(ByVal value As String)
            m_novoCodigoIdentificacao = value
        End Set
    End Property

    Property tipoFuncionario() As String
        Get
            Return m_tipoFuncionario
        End Get
        Set(ByVal value As String)
            m_tipoFuncionario = value
        End Set
    End Property

    Property dataDemissao() As String
        Get
            Return m_dataDemissao
        End Get
        Set(ByVal value As String)
            m_dataDemissao = value
        End Set
    End Property

    Property vigenciaInicial() As String
        Get
            Return m_vigenciaInicial
        End Get
        Set(ByVal value As String)
            m_vigenciaInicial = value
        End Set
    End Property

    Property usoEmpresa() As String
        Get
            Return m_usoEmpresa
        End Get
        Set(ByVal value As String)
            m_usoEmpresa = value
        End Set
    End Property

    Property nomePai() As String
        Get
            Return m_nomePai
        End Get
        Set(ByVal value As String)
            m_nomePai = value
        End Set
    End Property

    Property escolaridade() As String
        Get
            Return m_escolaridade
        End Get
        Set(ByVal value As String)
            m_escolaridade = value
        End Set
    End Property

    Property raca() As String
        Get
            Return m_raca
        End Get
        Set(ByVal value As String)
            m_raca = value
        End Set
    End Property

    Property codigoDepartamento() As String
        Get
            Return m_codigoDepartamento
        End Get
        Set(ByVal value As String)
            m_codigoDepartamento = value
        End Set
    End Property

    Property codigoSecao() As String
        Get
            Return m_codigoSecao
        End Get
        Set(ByVal value As String)
            m_codigoSecao = value
        End Set
    End Property

    Property codigoUP() As String
        Get
            Return m_codigoUP
        End Get
        Set(ByVal value As String)
            m_codigoUP = value
        End Set
    End Property

    Property siglaOrgaoEmissor() As String
        Get
            Return m_siglaOrgaoEmissor
        End Get
        Set(ByVal value As String)
            m_siglaOrgaoEmissor = value
        End Set
    End Property

    Property ufRG() As String
        Get
            Return m_ufRG
        End Get
        Set(ByVal value As String)
            m_ufRG = value
        End Set
    End Property

    Property dataExpedicaoRG() As String
        Get
            Return m_dataExpedicaoRG
        End Get
        Set(ByVal value As String)
            m_dataExpedicaoRG = value
        End Set
    End Property

    Property codigoBanco() As String
        Get
            Return m_codigoBanco
        End Get
        Set(ByVal value As String)
            m_codigoBanco = value
        End Set
    End Property

    Property codigoAgencia() As String
        Get
            Return m_codigoAgencia
        End Get
        Set(ByVal value As String)
            m_codigoAgencia = value
        End Set
    End Property

    Property numeroContaCorrente() As String
        Get
            Return m_numeroContaCorrente
        End Get
        Set(ByVal value As String)
            m_numeroContaCorrente = value
        End Set
    End Property

    Property digitoContaCorrente() As String
        Get
            Return m_digitoContaCorrente
        End Get
        Set(ByVal value As String)
            m_digitoContaCorrente = value
        End Set
    End Property

    Property cepAtendimento() As String
        Get
            Return m_cepAtendimento
        End Get
        Set(ByVal value As String)
            m_cepAtendimento = value
        End Set
    End Property

    ''' <summary>
    ''' Held as text like every other field. Gravar places it between quotes in both the insert and
    ''' the update, so it reaches SQL as a literal such as '150.00', not as a bare number.
    ''' </summary>
    Property valorPlano() As String
        Get
            Return m_valorPlano
        End Get
        Set(ByVal value As String)
            m_valorPlano = value
        End Set
    End Property

    Property codigoBancoDebAut() As String
        Get
            Return m_codigoBancoDebAut
        End Get
        Set(ByVal value As String)
            m_codigoBancoDebAut = value
        End Set
    End Property

    Property codigoAgenciaDebAut() As String
        Get
            Return m_codigoAgenciaDebAut
        End Get
        Set(ByVal value As String)
            m_codigoAgenciaDebAut = value
        End Set
    End Property

    Property digitoAgenciaDebAut() As String
        Get
            Return m_digitoAgenciaDebAut
        End Get
        Set(ByVal value As String)
            m_digitoAgenciaDebAut = value
        End Set
    End Property

    Property numeroContaCorrenteDebAut() As String
        Get
            Return m_numeroContaCorrenteDebAut
        End Get
        Set(ByVal value As String)
            m_numeroContaCorrenteDebAut = value
        End Set
    End Property

    Property digitoContaCorrenteDebAut() As String
        Get
            Return m_digitoContaCorrenteDebAut
        End Get
        Set(ByVal value As String)
            m_digitoContaCorrenteDebAut = value
        End Set
    End Property

    Property registroCartorio() As String
        Get
            Return m_registroCartorio
        End Get
        Set(ByVal value As String)
            m_registroCartorio = value
        End Set
    End Property

    ''' <summary>
    ''' Both Gravar paths write this value. On the update path, any value other than "Pendente" is
    ''' first replaced with "Alterado". Total counts rows by this column's value.
    ''' </summary>
    Property status() As String
        Get
            Return m_status
        End Get
        Set(ByVal value As String)
            m_status = value
        End Set
    End Property

    ''' <summary>
    ''' Doubles each single quote so that a value cannot end its SQL literal early: O'Brien becomes
    ''' O''Brien, which Jet stores as O'Brien. A field that was never set still ends up as the empty
    ''' literal '', because &amp; treats Nothing as an empty string.
    ''' </summary>
    Private Function Aspas(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Wraps a table name or connect string in one pair of brackets, so "velnenixPA" becomes
    ''' "[velnenixPA]". Any [ or ] inside the name raises ArgumentException, because a stray ] would
    ''' close the pair early and the rest would be read as SQL. Nothing passes the check and yields
    ''' "[]".
    ''' </summary>
    Private Function Colchetes(ByVal nome As String) As String
        If nome IsNot Nothing AndAlso nome.IndexOfAny(New Char() {"["c, "]"c}) >= 0 Then
            Throw New ArgumentException("Nome inválido: " & nome)
        End If
        Return "[" & nome & "]"
    End Function

    ''' <summary>
    ''' Builds either an INSERT or an UPDATE of every column from the m_ fields, then runs it on a
    ''' connection of its own. True means only that the statement ran without an exception. The
    ''' number of rows it touched is not checked, so an update that matches no row still returns
    ''' True.
    ''' </summary>
    Function Gravar(ByVal tipoAcao As String) As Boolean

        ' Only the exact string "Novo" inserts. Every other value, including an empty string,
        ' takes the update path.
        If tipoAcao = "Novo" Then
            ' The column list and the values list are matched by position. A column added, removed
            ' or moved here must change at the same place in the values below. codigo is not in
            ' the list: the table gives the new row its key, which is read back into m_codigo. Status
            ' is written exactly as set; only the update path changes it.
            sql = "insert into velnenixPA(" & _
                  " versao," & _
                  " tipoServico," & _
                  " tipoOperacao," & _
                  " tipoIDUB," & _
                  " codigoIDUB," & _
                  " codigoEmpresa," & _
                  " codigoTitular," & _
                  " codigoDependente," & _
                  " codigoPlano," & _
                  " nome," & _
                  " dataNascimento," & _
                  " dataValidade," & _
                  " dataAdmissao," & _
                  " sexo," & _
                  " estadoCivil," & _
                  " secaoChapa," & _
                  " carteiraProfissional," & _
                  " serie," & _
                  " rg," & _
                  " cartaoNS," & _
                  " pis," & _
                  " cpf," & _
                  " nomeMae," & _
                  " coleta," & _
                  " resgate," & _
                  " remissao," & _
                  " acidenteTrabalho," & _
                  " logradouroResidencial," & _
                  " numeroResidencial," & _
                  " complementoResidencial," & _
                  " bairroResidencial," & _
                  " cidadeResidencial," & _
                  " ufResidencial," & _
                  " cepResidencial," & _
                  " dddResidencial," & _
                  " foneResidencial," & _
                  " ramalResidencial," & _
                  " faxResidencial," & _
                  " logradouroComercial," & _
                  " numeroComercial," & _
                  " complementoComercial," & _
                  " bairroComercial," & _
                  " cidadeComercial," & _
                  " ufComercial," & _
                  " cepComercial," & _
                  " dddComercial," & _
                  " foneComercial," & _
                  " ramalComercial," & _
                  " faxComercial," & _
                  " novoCodigoIdentificacao," & _
                  " tipoFuncionario," & _
                  " dataDemissao," & _
                  " vigenciaInicial," & _
                  " usoEmpresa," & _
                  " nomePai," & _
                  " escolaridade," & _
                  " raca," & _
                  " codigoDepartamento," & _
                  " codigoSecao," & _
                  " codigoUP," & _
                  " siglaOrgaoEmissor," & _
                  " ufRG," & _
                  " dataExpedicaoRG," & _
                  " codigoBanco," & _
                  " codigoAgencia," & _
                  " numeroContaCorrente," & _
                  " digitoContaCorrente," & _
                  " cepAtendimento," & _
                  " valorPlano," & _
                  " codigoBancoDebAut," & _
                  " codigoAgenciaDebAut," & _
                  " digitoAgenciaDebAut," & _
                  " numeroContaCorrenteDebAut," & _
                  " digitoContaCorrenteDebAut," & _
                  " registroCartorio," & _
                  " status" & _
                  " ) values ('" & _
                  Aspas(m_versao) & "','" & _
                  Aspas(m_tipoServico) & "','" & _
                  Aspas(m_tipoOperacao) & "','" & _
                  Aspas(m_tipoIDUB) & "','" & _
                  Aspas(m_codigoIDUB) & "','" & _
                  Aspas(m_codigoEmpresa) & "','" & _
                  Aspas(m_codigoTitular) & "','" & _
                  Aspas(m_codigoDependente) & "','" & _
                  Aspas(m_codigoPlano) & "','" & _
                  Aspas(m_nome) & "','" & _
                  Aspas(m_dataNascimento) & "','" & _
                  Aspas(m_dataValidade) & "','" & _
                  Aspas(m_dataAdmissao) & "','" & _
                  Aspas(m_sexo) & "','" & _
                  Aspas(m_estadoCivil) & "','" & _
                  Aspas(m_secaoChapa) & "','" & _
                  Aspas(m_carteiraProfissional) & "','" & _
                  Aspas(m_serie) & "','" & _
                  Aspas(m_rg) & "','" & _
                  Aspas(m_cartaoNS) & "','" & _
                  Aspas(m_pis) & "','" & _
                  Aspas(m_cpf) & "','" & _
                  Aspas(m_nomeMae) & "','" & _
                  Aspas(m_coleta) & "','" & _
                  Aspas(m_resgate) & "','" & _
                  Aspas(m_remissao) & "','" & _
                  Aspas(m_acidenteTrabalho) & "','" & _
                  Aspas(m_logradouroResidencial) & "','" & _
                  Aspas(m_numeroResidencial) & "','" & _
                  Aspas(m_complementoResidencial) & "','" & _
                  Aspas(m_bairroResidencial) & "','" & _
                  Aspas(m_cidadeResidencial) & "','" & _
                  Aspas(m_ufResidencial) & "','" & _
                  Aspas(m_cepResidencial) & "','" & _
                  Aspas(m_dddResidencial) & "','" & _
                  Aspas(m_foneResidencial) & "','" & _
                  Aspas(m_ramalResidencial) & "','" & _
                  Aspas(m_faxResidencial) & "','" & _
                  Aspas(m_logradouroComercial) & "','" & _
                  Aspas(m_numeroComercial) & "','" & _
                  Aspas(m_complementoComercial) & "','" & _
                  Aspas(m_bairroComercial) & "','" & _
                  Aspas(m_cidadeComercial) & "','" & _
                  Aspas(m_ufComercial) & "','" & _
                  Aspas(m_cepComercial) & "','" & _
                  Aspas(m_dddComercial) & "','" & _
                  Aspas(m_foneComercial) & "','" & _
                  Aspas(m_ramalComercial) & "','" & _
                  Aspas(m_faxComercial) & "','" & _
                  Aspas(m_novoCodigoIdentificacao) & "','" & _
                  Aspas(m_tipoFuncionario) & "','" & _
                  Aspas(m_dataDemissao) & "','" & _
                  Aspas(m_vigenciaInicial) & "','" & _
                  Aspas(m_usoEmpresa) & "','" & _
                  Aspas(m_nomePai) & "','" & _
                  Aspas(m_escolaridade) & "','" & _
                  Aspas(m_raca) & "','" & _
                  Aspas(m_codigoDepartamento) & "','" & _
                  Aspas(m_codigoSecao) & "','" & _
                  Aspas(m_codigoUP) & "','" & _
                  Aspas(m_siglaOrgaoEmissor) & "','" & _
                  Aspas(m_ufRG) & "','" & _
                  Aspas(m_dataExpedicaoRG) & "','" & _
                  Aspas(m_codigoBanco) & "','" & _
                  Aspas(m_codigoAgencia) & "','" & _
                  Aspas(m_numeroContaCorrente) & "','" & _
                  Aspas(m_digitoContaCorrente) & "','" & _
                  Aspas(m_cepAtendimento) & "','" & _
                  Aspas(m_valorPlano) & "','" & _
                  Aspas(m_codigoBancoDebAut) & "','" & _
                  Aspas(m_codigoAgenciaDebAut) & "','" & _
                  Aspas(m_digitoAgenciaDebAut) & "','" & _
                  Aspas(m_numeroContaCorrenteDebAut) & "','" & _
                  Aspas(m_digitoContaCorrenteDebAut) & "','" & _
                  Aspas(m_registroCartorio) & "','" & _
                  Aspas(m_status) & _
                  "')"
        Else
            ' The status rule is applied before the statement is built, so the new value is what
            ' gets written. For example, "Enviado" becomes "Alterado", "Pendente" stays
            ' "Pendente", and an unset status compares unequal to "Pendente" and also becomes
            ' "Alterado".
            If Not status = "Pendente" Then
                status = "Alterado"
            End If
            ' Each column here is assigned by name, so unlike the insert, the order of the
            ' assignments does not matter. Codigo is never assigned. The key goes into WHERE
            ' unquoted after Val: m_codigo "57" gives WHERE Codigo = 57, while an empty m_codigo
            ' gives WHERE Codigo = 0.
            sql = "UPDATE velnenixPA SET" & _
        " versao = '" & Aspas(m_versao) & _
        "', tipoServico = '" & Aspas(m_tipoServico) & _
        "', tipoOperacao = '" & Aspas(m_tipoOperacao) & _
        "', tipoIDUB = '" & Aspas(m_tipoIDUB) & _
        "', codigoIDUB = '" & Aspas(m_codigoIDUB) & _
        "', codigoEmpresa = '" & Aspas(m_codigoEmpresa) & _
        "', codigoTitular = '" & Aspas(m_codigoTitular) & _
        "', codigoDependente = '" & Aspas(m_codigoDependente) & _
        "', codigoPlano = '" & Aspas(m_codigoPlano) & _
        "', nome = '" & Aspas(m_nome) & _
        "', dataNascimento = '" & Aspas(m_dataNascimento) & _
        "', dataValidade = '" & Aspas(m_dataValidade) & _
        "', dataAdmissao = '" & Aspas(m_dataAdmissao) & _
        "', sexo = '" & Aspas(m_sexo) & _
        "', estadoCivil = '" & Aspas(m_estadoCivil) & _
        "', secaoChapa = '" & Aspas(m_secaoChapa) & _
        "', carteiraProfissional = '" & Aspas(m_carteiraProfissional) & _
        "', serie = '" & Aspas(m_serie) & _
        "', rg = '" & Aspas(m_rg) & _
        "', cartaoNS = '" & Aspas(m_cartaoNS) & _
        "', pis = '" & Aspas(m_pis) & _
        "', cpf = '" & Aspas(m_cpf) & _
        "', nomeMae = '" & Aspas(m_nomeMae) & _
        "', coleta = '" & Aspas(m_coleta) & _
        "', resgate = '" & Aspas(m_resgate) & _
        "', remissao = '" & Aspas(m_remissao) & _
        "', acidenteTrabalho = '" & Aspas(m_acidenteTrabalho) & _
        "', logradouroResidencial = '" & Aspas(m_logradouroResidencial) & _
        "', numeroResidencial = '" & Aspas(m_numeroResidencial) & _
        "', complementoResidencial = '" & Aspas(m_complementoResidencial) & _
        "', bairroResidencial = '" & Aspas(m_bairroResidencial) & _
        "', cidadeResidencial = '" & Aspas(m_cidadeResidencial) & _
        "', ufResidencial = '" & Aspas(m_ufResidencial) & _
        "', cepResidencial = '" & Aspas(m_cepResidencial) & _
        "', dddResidencial = '" & Aspas(m_dddResidencial) & _
        "', foneResidencial = '" & Aspas(m_foneResidencial) & _
        "', ramalResidencial = '" & Aspas(m_ramalResidencial) & _
        "', faxResidencial = '" & Aspas(m_faxResidencial) & _
        "', logradouroComercial = '" & Aspas(m_logradouroComercial) & _
        "', numeroComercial = '" & Aspas(m_numeroComercial) & _
        "', complementoComercial = '" & Aspas(m_complementoComercial) & _
        "', bairroComercial = '" & Aspas(m_bairroComercial) & _
        "', cidadeComercial = '" & Aspas(m_cidadeComercial) & _
        "', ufComercial = '" & Aspas(m_ufComercial) & _
        "', cepComercial = '" & Aspas(m_cepComercial) & _
        "', dddComercial = '" & Aspas(m_dddComercial) & _
        "', foneComercial = '" & Aspas(m_foneComercial) & _
        "', ramalComercial = '" & Aspas(m_ramalComercial) & _
        "', faxComercial = '" & Aspas(m_faxComercial) & _
        "', novoCodigoIdentificacao = '" & Aspas(m_novoCodigoIdentificacao) & _
        "', tipoFuncionario = '" & Aspas(m_tipoFuncionario) & _
        "', dataDemissao = '" & Aspas(m_dataDemissao) & _
        "', vigenciaInicial = '" & Aspas(m_vigenciaInicial) & _
        "', usoEmpresa = '" & Aspas(m_usoEmpresa) & _
        "', nomePai = '" & Aspas(m_nomePai) & _
        "', escolaridade = '" & Aspas(m_escolaridade) & _
        "', raca = '" & Aspas(m_raca) & _
        "', codigoDepartamento = '" & Aspas(m_codigoDepartamento) & _
        "', codigoSecao = '" & Aspas(m_codigoSecao) & _
        "', codigoUP = '" & Aspas(m_codigoUP) & _
        "', siglaOrgaoEmissor = '" & Aspas(m_siglaOrgaoEmissor) & _
        "', ufRG = '" & Aspas(m_ufRG) & _
        "', dataExpedicaoRG = '" & Aspas(m_dataExpedicaoRG) & _
        "', codigoBanco = '" & Aspas(m_codigoBanco) & _
        "', codigoAgencia = '" & Aspas(m_codigoAgencia) & _
        "', numeroContaCorrente = '" & Aspas(m_numeroContaCorrente) & _
        "', digitoContaCorrente = '" & Aspas(m_digitoContaCorrente) & _
        "', cepAtendimento = '" & Aspas(m_cepAtendimento) & _
        "', valorPlano = '" & Aspas(m_valorPlano) & _
        "', codigoBancoDebAut = '" & Aspas(m_codigoBancoDebAut) & _
        "', codigoAgenciaDebAut = '" & Aspas(m_codigoAgenciaDebAut) & _
        "', digitoAgenciaDebAut = '" & Aspas(m_digitoAgenciaDebAut) & _
        "', numeroContaCorrenteDebAut = '" & Aspas(m_numeroContaCorrenteDebAut) & _
        "', digitoContaCorrenteDebAut = '" & Aspas(m_digitoContaCorrenteDebAut) & _
        "', registroCartorio = '" & Aspas(m_registroCartorio) & _
        "', status = '" & Aspas(m_status) & _
        "' WHERE Codigo = " & Val(m_codigo)
        End If


        ' The connection and command exist only for this call. Close runs before Return True, and
        ' Dispose in Finally also runs when an exception skipped Close.
        Dim objConn As New OleDbConnection(conexao)
        Dim objcomm As New OleDbCommand(sql, objConn)
        Try
            objConn.Open()
            objcomm.ExecuteNonQuery()
            ' @@IDENTITY reports the last key generated on this same connection. It therefore has
            ' to run on objConn after the insert and before Close. The returned object is
            ' converted to String, so a new key of 57 leaves m_codigo as "57", ready for a later
            ' update.
            If tipoAcao = "Novo" Then m_codigo = New OleDbCommand("SELECT @@IDENTITY", objConn).ExecuteScalar()
            objConn.Close()
            Return True
        Catch ex As Exception
            ' Both the insert and update failures land here, and the error text is shown to the
            ' user. The caller sees only False. On a failed insert, m_codigo keeps its previous
            ' value.
            MessageBox.Show(ex.Message)
            Return False
        Finally
            objConn.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Adds one code/description pair to the lookup table chosen by tabela. Inside this overload,
    ''' the codigo parameter hides the record's codigo property, so every codigo below is the
    ''' argument and the record is not changed.
    ''' </summary>
    Function Gravar(ByVal tabela As String, ByVal codigo As String, ByVal descricao As String) As Boolean
        Select Case tabela
            Case "UP"
                ' Both values go in as quoted text, whatever type the lookup column has. This
                ' holds for every case below.
                sql = "insert into tabUP(" & _
                      " codigo," & _
                      " UP" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "Empresa"
                sql = "insert into tabEmpresa(" & _
                      " codigo," & _
                      " Empresa" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "Departamento"
                sql = "insert into tabDepartamento(" & _
                      " codigo," & _
                      " Departamento)" & _
                      " values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "Local"
                sql = "insert into tabLocal(" & _
                      " codigo," & _
                      " Local" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "EstadoCivil"
                sql = "insert into tabEstadoCivil(" & _
                      " codigo," & _
                      " EstadoCivil" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "TipoMovimento"
                sql = "insert into tabTipoMovimento(" & _
                      " codigo," & _
                      " TipoMovimento" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "TipoContratacao"
                sql = "insert into tabTipoContratacao(" & _
                      " codigo," & _
                      " TipoContratacao)" & _
                      " values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "GrauParentesco"
                sql = "insert into tabGrauParentesco(" & _
                      " codigo," & _
                      " GrauParentesco)" & _
                      " values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            ' tabUP is the one table here whose columns are not codigo plus the table's own name:
            ' codigo goes into UF and descricao goes into Estado.
            Case "UF"
                sql = "insert into tabUF(" & _
                      " UF," & _
                      " Estado" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            Case "Plano"
                sql = "insert into tabPlano(" & _
                      " codigo," & _
                      " Plano" & _
                      " ) values ('" & _
                      Aspas(codigo) & "','" & _
                      Aspas(descricao) & _
                      "')"
            ' An unknown table name returns False before any connection is opened, and unlike a
            ' database failure it shows no message.
            Case Else
                Return False
        End Select

        ' The run and error handling match the first Gravar: a message box and False on any
        ' exception, and disposal in Finally.
        Dim objConn As New OleDbConnection(conexao)
        Dim objcomm As New OleDbCommand(sql, objConn)
        Try
            objConn.Open()
            objcomm.ExecuteNonQuery()
            objConn.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            objConn.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Loads the first velnenixPA row whose codigoTitular and nome both equal the arguments into
    ''' the m_ fields, and returns True when that works. If no row matches, or anything else throws,
    ''' the user sees the message and the fields keep their previous values, because the row lookup
    ''' fails before the first assignment.
    ''' </summary>
    Public Function CarregaDados(ByVal matricula As String, ByVal nome As String) As Boolean
        ' Both values are quoted text, and the comparison is for equality only, so a nome with
        ' extra spaces or a partial nome finds nothing.
        Dim sql As String = "Select * from velnenixPA where codigoTitular = '" & Aspas(matricula) & "' AND nome = '" & Aspas(nome) & "'"
        ' Clear empties the rows but keeps the velnenixPA table and its columns, so Fill below
        ' reuses that table. Without the Clear, rows from an earlier call would stay ahead of the
        ' new ones and Rows(0) would return the old record.
        objds.Clear()
        Dim objcon As New OleDbConnection(conexao)
        ' The adapter opens the closed connection for Fill and closes it again afterwards, which
        ' is why this method never calls Open or Close.
        Dim objda As New OleDbDataAdapter(sql, objcon)
        Try
            objda.Fill(objds, "velnenixPA")
            objdt = objds.Tables("velnenixPA")
            ' Rows(0) throws when the query matched nothing, and that exception is the not-found
            ' signal handled in Catch. When several rows share the same codigoTitular and nome,
            ' only the first one returned is loaded.
            dtrw = objdt.Rows(0)
            ' IIf evaluates both branches, which is harmless here because reading a DBNull column
            ' does not throw. A DBNull becomes "". Any other value is converted to String on
            ' assignment, so a numeric key of 57 becomes "57", and Gravar's Val turns it back into
            ' a number.
            m_codigo = IIf(dtrw("codigo") Is DBNull.Value, "", dtrw("codigo"))
            m_versao = IIf(dtrw("versao") Is DBNull.Value, "", dtrw("versao"))
            m_tipoServico = IIf(dtrw("tipoServico") Is DBNull.Value, "", dtrw("tipoServico"))
            m_tipoOperacao = IIf(dtrw("tipoOperacao") Is DBNull.Value, "", dtrw("tipoOperacao"))
            m_tipoIDUB = IIf(dtrw("tipoIDUB") Is DBNull.Value, "", dtrw("tipoIDUB"))
            m_codigoIDUB = IIf(dtrw("codigoIDUB") Is DBNull.Value, "", dtrw("codigoIDUB"))
            m_codigoEmpresa = IIf(dtrw("codigoEmpresa") Is DBNull.Value, "", dtrw("codigoEmpresa"))
            m_codigoTitular = IIf(dtrw("codigoTitular") Is DBNull.Value, "", dtrw("codigoTitular"))
            m_codigoDependente = IIf(dtrw("codigoDependente") Is DBNull.Value, "", dtrw("codigoDependente"))
            m_codigoPlano = IIf(dtrw("codigoPlano") Is DBNull.Value, "", dtrw("codigoPlano"))
            m_nome = IIf(dtrw("nome") Is DBNull.Value, "", dtrw("nome"))
            m_dataNascimento = IIf(dtrw("dataNascimento") Is DBNull.Value, "", dtrw("dataNascimento"))
            m_dataValidade = IIf(dtrw("dataValidade") Is DBNull.Value, "", dtrw("dataValidade"))
            m_dataAdmissao = IIf(dtrw("dataAdmissao") Is DBNull.Value, "", dtrw("dataAdmissao"))
            m_sexo = IIf(dtrw("sexo") Is DBNull.Value, "", dtrw("sexo"))
            m_estadoCivil = IIf(dtrw("estadoCivil") Is DBNull.Value, "", dtrw("estadoCivil"))
            m_secaoChapa = IIf(dtrw("secaoChapa") Is DBNull.Value, "", dtrw("secaoChapa"))
            m_carteiraProfissional = IIf(dtrw("carteiraProfissional") Is DBNull.Value, "", dtrw("carteiraProfissional"))
            m_serie = IIf(dtrw("serie") Is DBNull.Value, "", dtrw("serie"))
            m_rg = IIf(dtrw("rg") Is DBNull.Value, "", dtrw("rg"))
            m_cartaoNS = IIf(dtrw("cartaoNS") Is DBNull.Value, "", dtrw("cartaoNS"))
            m_pis = IIf(dtrw("pis") Is DBNull.Value, "", dtrw("pis"))
            m_cpf = IIf(dtrw("cpf") Is DBNull.Value, "", dtrw("cpf"))
            m_nomeMae = IIf(dtrw("nomeMae") Is DBNull.Value, "", dtrw("nomeMae"))
            m_coleta = IIf(dtrw("coleta") Is DBNull.Value, "", dtrw("coleta"))
            m_resgate = IIf(dtrw("resgate") Is DBNull.Value, "", dtrw("resgate"))
            m_remissao = IIf(dtrw("remissao") Is DBNull.Value, "", dtrw("remissao"))
            m_acidenteTrabalho = IIf(dtrw("acidenteTrabalho") Is DBNull.Value, "", dtrw("acidenteTrabalho"))
            m_logradouroResidencial = IIf(dtrw("logradouroResidencial") Is DBNull.Value, "", dtrw("logradouroResidencial"))
            m_numeroResidencial = IIf(dtrw("numeroResidencial") Is DBNull.Value, "", dtrw("numeroResidencial"))
            m_complementoResidencial = IIf(dtrw("complementoResidencial") Is DBNull.Value, "", dtrw("complementoResidencial"))
            m_bairroResidencial = IIf(dtrw("bairroResidencial") Is DBNull.Value, "", dtrw("bairroResidencial"))
            m_cidadeResidencial = IIf(dtrw("cidadeResidencial") Is DBNull.Value, "", dtrw("cidadeResidencial"))
            m_ufResidencial = IIf(dtrw("ufResidencial") Is DBNull.Value, "", dtrw("ufResidencial"))
            m_cepResidencial = IIf(dtrw("cepResidencial") Is DBNull.Value, "", dtrw("cepResidencial"))
            m_dddResidencial = IIf(dtrw("dddResidencial") Is DBNull.Value, "", dtrw("dddResidencial"))
            m_foneResidencial = IIf(dtrw("foneResidencial") Is DBNull.Value, "", dtrw("foneResidencial"))
            m_ramalResidencial = IIf(dtrw("ramalResidencial") Is DBNull.Value, "", dtrw("ramalResidencial"))
            m_faxResidencial = IIf(dtrw("faxResidencial") Is DBNull.Value, "", dtrw("faxResidencial"))
            m_logradouroComercial = IIf(dtrw("logradouroComercial") Is DBNull.Value, "", dtrw("logradouroComercial"))
            m_numeroComercial = IIf(dtrw("numeroComercial") Is DBNull.Value, "", dtrw("numeroComercial"))
            m_complementoComercial = IIf(dtrw("complementoComercial") Is DBNull.Value, "", dtrw("complementoComercial"))
            m_bairroComercial = IIf(dtrw("bairroComercial") Is DBNull.Value, "", dtrw("bairroComercial"))
            m_cidadeComercial = IIf(dtrw("cidadeComercial") Is DBNull.Value, "", dtrw("cidadeComercial"))
            m_ufComercial = IIf(dtrw("ufComercial") Is DBNull.Value, "", dtrw("ufComercial"))
            m_cepComercial = IIf(dtrw("cepComercial") Is DBNull.Value, "", dtrw("cepComercial"))
            m_dddComercial = IIf(dtrw("dddComercial") Is DBNull.Value, "", dtrw("dddComercial"))
            m_foneComercial = IIf(dtrw("foneComercial") Is DBNull.Value, "", dtrw("foneComercial"))
            m_ramalComercial = IIf(dtrw("ramalComercial") Is DBNull.Value, "", dtrw("ramalComercial"))
            m_faxComercial = IIf(dtrw("faxComercial") Is DBNull.Value, "", dtrw("faxComercial"))
            m_novoCodigoIdentificacao = IIf(dtrw("novoCodigoIdentificacao") Is DBNull.Value, "", dtrw("novoCodigoIdentificacao"))
            m_tipoFuncionario = IIf(dtrw("tipoFuncionario") Is DBNull.Value, "", dtrw("tipoFuncionario"))
            m_dataDemissao = IIf(dtrw("dataDemissao") Is DBNull.Value, "", dtrw("dataDemissao"))
            m_vigenciaInicial = IIf(dtrw("vigenciaInicial") Is DBNull.Value, "", dtrw("vigenciaInicial"))
            m_usoEmpresa = IIf(dtrw("usoEmpresa") Is DBNull.Value, "", dtrw("usoEmpresa"))
            m_nomePai = IIf(dtrw("nomePai") Is DBNull.Value, "", dtrw("nomePai"))
            m_escolaridade = IIf(dtrw("escolaridade") Is DBNull.Value, "", dtrw("escolaridade"))
            m_raca = IIf(dtrw("raca") Is DBNull.Value, "", dtrw("raca"))
            m_codigoDepartamento = IIf(dtrw("codigoDepartamento") Is DBNull.Value, "", dtrw("codigoDepartamento"))
            m_codigoSecao = IIf(dtrw("codigoSecao") Is DBNull.Value, "", dtrw("codigoSecao"))
            m_codigoUP = IIf(dtrw("codigoUP") Is DBNull.Value, "", dtrw("codigoUP"))
            m_siglaOrgaoEmissor = IIf(dtrw("siglaOrgaoEmissor") Is DBNull.Value, "", dtrw("siglaOrgaoEmissor"))
            m_ufRG = IIf(dtrw("ufRG") Is DBNull.Value, "", dtrw("ufRG"))
            m_dataExpedicaoRG = IIf(dtrw("dataExpedicaoRG") Is DBNull.Value, "", dtrw("dataExpedicaoRG"))
            m_codigoBanco = IIf(dtrw("codigoBanco") Is DBNull.Value, "", dtrw("codigoBanco"))
            m_codigoAgencia = IIf(dtrw("codigoAgencia") Is DBNull.Value, "", dtrw("codigoAgencia"))
            m_numeroContaCorrente = IIf(dtrw("numeroContaCorrente") Is DBNull.Value, "", dtrw("numeroContaCorrente"))
            m_digitoContaCorrente = IIf(dtrw("digitoContaCorrente") Is DBNull.Value, "", dtrw("digitoContaCorrente"))
            m_cepAtendimento = IIf(dtrw("cepAtendimento") Is DBNull.Value, "", dtrw("cepAtendimento"))
            m_valorPlano = IIf(dtrw("valorPlano") Is DBNull.Value, "", dtrw("valorPlano"))
            m_codigoBancoDebAut = IIf(dtrw("codigoBancoDebAut") Is DBNull.Value, "", dtrw("codigoBancoDebAut"))
            m_codigoAgenciaDebAut = IIf(dtrw("codigoAgenciaDebAut") Is DBNull.Value, "", dtrw("codigoAgenciaDebAut"))
            m_digitoAgenciaDebAut = IIf(dtrw("digitoAgenciaDebAut") Is DBNull.Value, "", dtrw("digitoAgenciaDebAut"))
            m_numeroContaCorrenteDebAut = IIf(dtrw("numeroContaCorrenteDebAut") Is DBNull.Value, "", dtrw("numeroContaCorrenteDebAut"))
            m_digitoContaCorrenteDebAut = IIf(dtrw("digitoContaCorrenteDebAut") Is DBNull.Value, "", dtrw("digitoContaCorrenteDebAut"))
            m_registroCartorio = IIf(dtrw("registroCartorio") Is DBNull.Value, "", dtrw("registroCartorio"))
            ' The record now matches the row, and codigo holds that row's key. Gravar with any
            ' action other than "Novo" will therefore rewrite this row.
            Return True
        Catch ex As Exception
            ' The message is the only sign of what failed: a not-found lookup and a connection
            ' error both reach here and return the same False.
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies a whole table out of the mdb file with a single Jet SELECT INTO. The three arguments
    ''' are bracketed by Colchetes, which throws for names containing brackets. That exception is
    ''' caught below like any database error.
    ''' </summary>
    Function ExportarDados2(ByVal nomeArq As String, ByVal tipoBase As String, ByVal tabelaOrigem As String) As Boolean
        Dim objConn As New OleDbConnection(conexao)
        Try
            ' Jet copies every row of tabelaOrigem into a new table in an external database. The
            ' connect string for that database sits in the first bracket pair. For tipoBase
            ' "Text", nomeArq "saida.txt" and tabelaOrigem "velnenixPA", the statement is Select * INTO
            ' [Text;DATABASE=C:\Temp].[saida.txt] FROM [velnenixPA]. The folder is always C:\Temp; only
            ' the type, the file name and the source table vary.
            Dim sql As String = "Select * INTO " & Colchetes(tipoBase & ";DATABASE=C:\Temp") & "." & Colchetes(nomeArq) & " FROM " & Colchetes(tabelaOrigem)
            Dim objcomm As New OleDbCommand(sql, objConn)
            objConn.Open()
            ' One statement both creates the target and copies every row. Nothing is returned to
            ' this code, so success is judged only by the absence of an exception.
            objcomm.ExecuteNonQuery()
            objConn.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return False
        Finally
            ' Runs on both paths, so the connection is released even when the export failed.
            objConn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Writes every row of the grid to nomeArquivo as one line of pipe-terminated cell values. It
    ''' reads the grid as displayed rather than querying the database. tipoBase is not read by this
    ''' method.
    ''' </summary>
    Function ExportarDados(ByVal nomeArquivo As String, ByVal tipoBase As String, ByVal tabelaOrigem As DataGridView) As Boolean

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim valor As String = ""
        Dim linha As String = ""

        Try
            ' Any existing file is deleted first, with a message telling the user so. If the
            ' deletion throws, the method ends at Exit Function and returns the Boolean default,
            ' False, after showing the error.
            If (System.IO.File.Exists(nomeArquivo)) Then
                System.IO.File.Delete(nomeArquivo)
                MsgBox("Arquivo " & nomeArquivo & " excluido...")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Function
        End Try

        Try
            ' The append flag has no effect on the content here, because the deletion above
            ' guarantees the file is new. The writer uses the StreamWriter default encoding.
            Dim arquivo As New System.IO.StreamWriter(nomeArquivo, True)
            ' The grid indexer takes the column index first and the row index second, so
            ' tabelaOrigem(i, j) is column i of row j. Columns follow their index order, not any
            ' reordering the user made on screen.
            For j = 0 To tabelaOrigem.Rows.Count - 1
                For i = 0 To (tabelaOrigem.Columns.Count - 1)
                    ' A DBNull cell becomes an empty field. Any other value is converted to String
                    ' on assignment.
                    If Not tabelaOrigem(i, j).Value Is DBNull.Value Then
                        valor = tabelaOrigem(i, j).Value
                    Else
                        valor = ""
                    End If
                    linha = linha & valor & "|"
                Next
                ' linha is written and then reset, so each grid row is written as exactly one
                ' line.
                arquivo.WriteLine(linha)
                linha = ""
            Next
            ' Close flushes the buffered text to disk, and the success message follows only after
            ' that.
            arquivo.Close()
            MsgBox("Arquivo Texto gerado com sucesso.")
            Return True
        Catch ex As Exception
            ' ToString adds the exception type and stack trace to the message the user sees.
            MessageBox.Show("Ocorreu um erro durante a escrita no arquivo." & "  " & ex.ToString)
            Return False
        Finally
            FileClose(1)
        End Try
    End Function

    ''' <summary>
    ''' Returns how many velnenixPA rows have exactly this status, such as the rows Gravar marked
    ''' "Alterado". It reuses objds under the same table name as CarregaDados.
    ''' </summary>
    Public Function Total(ByVal txtStatus As String) As Integer
        ' The status arrives quoted, like every other value in this class, and must match the
        ' stored text exactly.
        Dim sql As String = "Select Count(*) from velnenixPA WHERE status = '" & Aspas(txtStatus) & "'"
        ' The tables go too, so the count is column 0 even after CarregaDados has filled the
        ' record's columns.
        objds.Tables.Clear()
        Dim objcon As New OleDbConnection(conexao)
        Dim objda As New OleDbDataAdapter(sql, objcon)
        Dim qtd As Integer
        Try
            ' Count(*) yields exactly one row with one column, so Rows(0) exists whenever the
            ' query runs.
            objda.Fill(objds, "velnenixPA")
            objdt = objds.Tables("velnenixPA")
            dtrw = objdt.Rows(0)
            ' CInt turns the provider's count value into the Integer that is returned. For
            ' example, three "Pendente" rows give 3.
            qtd = CInt(dtrw(0))
            Return qtd
        Catch ex As Exception
            ' Any failure returns 0 with no message, so a caller cannot tell a failed query from a
            ' status that has no rows.
            Return 0
        End Try
    End Function

End Class
End Namespace
