Option Strict Off
Option Explicit On

Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixDCSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As jalleRo = New jalleRo
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "velnenixDCSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class velnenixPADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnversao As Global.System.Data.DataColumn
        
        Private columntipoServico As Global.System.Data.DataColumn
        
        Private columntipoOperacao As Global.System.Data.DataColumn
        
        Private columntipoIDUB As Global.System.Data.DataColumn
        
        Private columncodigoIDUB As Global.System.Data.DataColumn
        
        Private columncodigoEmpresa As Global.System.Data.DataColumn
        
        Private columncodigoPlano As Global.System.Data.DataColumn
        
        Private columnnome As Global.System.Data.DataColumn
        
        Private columndataNascimento As Global.System.Data.DataColumn
        
        Private columndataValidade As Global.System.Data.DataColumn
        
        Private columndataAdmissao As Global.System.Data.DataColumn
        
        Private columnsexo As Global.System.Data.DataColumn
        
        Private columnestadoCivil As Global.System.Data.DataColumn
        
        Private columnsecaoChapa As Global.System.Data.DataColumn
        
        Private columncarteiraProfissional As Global.System.Data.DataColumn
        
        Private columnserie As Global.System.Data.DataColumn
        
        Private columnrg As Global.System.Data.DataColumn
        
        Private columncartaoNS As Global.System.Data.DataColumn
        
        Private columnpis As Global.System.Data.DataColumn
        
        Private columncpf As Global.System.Data.DataColumn
        
        Private columnnomeMae As Global.System.Data.DataColumn
        
        Private columncoleta As Global.System.Data.DataColumn
        
        Private columnresgate As Global.System.Data.DataColumn
        
        Private columnremissao As Global.System.Data.DataColumn
        
        Private columnacidenteTrabalho As Global.System.Data.DataColumn
        
        Private columnlogradouroResidencial As Global.System.Data.DataColumn
        
        Private columnnumeroResidencial As Global.System.Data.DataColumn
        
        Private columncomplementoResidencial As Global.System.Data.DataColumn
        
        Private columnbairroResidencial As Global.System.Data.DataColumn
        
        Private columncidadeResidencial As Global.System.Data.DataColumn
        
        Private columnufResidencial As Global.System.Data.DataColumn
        
        Private columncepResidencial As Global.System.Data.DataColumn
        
        Private columndddResidencial As Global.System.Data.DataColumn
        
        Private columnfoneResidencial As Global.System.Data.DataColumn
        
        Private columnramalResidencial As Global.System.Data.DataColumn
        
        Private columnfaxResidencial As Global.System.Data.DataColumn
        
        Private columnlogradouroComercial As Global.System.Data.DataColumn
        
        Private columnnumeroComercial As Global.System.Data.DataColumn
        
        Private columncomplementoComercial As Global.System.Data.DataColumn
        
        Private columnbairroComercial As Global.System.Data.DataColumn
        
        Private columncidadeComercial As Global.System.Data.DataColumn
        
        Private columnufComercial As Global.System.Data.DataColumn
        
        Private columncepComercial As Global.System.Data.DataColumn
        
        Private columndddComercial As Global.System.Data.DataColumn
        
        Private columnfoneComercial As Global.System.Data.DataColumn
        
        Private columnramalComercial As Global.System.Data.DataColumn
        
        Private columnfaxComercial As Global.System.Data.DataColumn
        
        Private columnnovoCodigoIdentificacao As Global.System.Data.DataColumn
        
        Private columntipoFuncionario As Global.System.Data.DataColumn
        
        Private columndataDemissao As Global.System.Data.DataColumn
        
        Private columnvigenciaInicial As Global.System.Data.DataColumn
        
        Private columnusoEmpresa As Global.System.Data.DataColumn
        
        Private columnnomePai As Global.System.Data.DataColumn
        
        Private columnescolaridade As Global.System.Data.DataColumn
        
        Private columnraca As Global.System.Data.DataColumn
        
        Private columncodigoDepartamento As Global.System.Data.DataColumn
        
        Private columncodigoSecao As Global.System.Data.DataColumn
        
        Private columncodigoUP As Global.System.Data.DataColumn
        
        Private columnsiglaOrgaoEmissor As Global.System.Data.DataColumn
        
        Private columnufRG As Global.System.Data.DataColumn
        
        Private columndataExpedicaoRG As Global.System.Data.DataColumn
        
        Private columncodigoBanco As Global.System.Data.DataColumn
        
        Private columncodigoAgencia As Global.System.Data.DataColumn
        
        Private columnnumeroContaCorrente As Global.System.Data.DataColumn
        
        Private columndigitoContaCorrente As Global.System.Data.DataColumn
        
        Private columncepAtendimento As Global.System.Data.DataColumn
        
        Private columnvalorPlano As Global.System.Data.DataColumn
        
        Private columncodigoBancoDebAut As Global.System.Data.DataColumn
        
        Private columncodigoAgenciaDebAut As Global.System.Data.DataColumn
        
        Private columndigitoAgenciaDebAut As Global.System.Data.DataColumn
        
        Private columnnumeroContaCorrenteDebAut As Global.System.Data.DataColumn
        
        Private columndigitoContaCorrenteDebAut As Global.System.Data.DataColumn
        
        Private columnregistroCartorio As Global.System.Data.DataColumn
        
        Private columncodigoTitular As Global.System.Data.DataColumn
        
        Private columncodigoDependente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "velnenixPA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property versaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnversao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoServicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoServico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoOperacaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoOperacao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tipoIDUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipoIDUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoIDUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoIDUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codigoPlanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoPlano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataNascimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataNascimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataValidadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataValidade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataAdmissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataAdmissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property estadoCivilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestadoCivil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property secaoChapaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecaoChapa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property carteiraProfissionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncarteiraProfissional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property serieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cartaoNSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncartaoNS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomeMaeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomeMae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coletaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoleta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property resgateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnresgate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property remissaoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremissao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acidenteTrabalhoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacidenteTrabalho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logradouroResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogradouroResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property complementoResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplementoResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bairroResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbairroResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cidadeResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncidadeResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ufResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnufResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dddResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndddResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property foneResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoneResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ramalResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnramalResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxResidencialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxResidencial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logradouroComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogradouroComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numeroComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeroComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property complementoComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplementoComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bairroComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbairroComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cidadeComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncidadeComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ufComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnufComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cepComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncepComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dddComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndddComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property foneComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoneComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ramalComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnramalComercial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property faxComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfaxComercial
            End Get
        End Property
        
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
         Global.System.ComponentModel.Browsable(false)>  _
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
        
        Public Event velnenixPARowChanging As velnenixPARowChangeEventHandler
        
        Public Event velnenixPARowChanged As velnenixPARowChangeEventHandler
        
        Public Event velnenixPARowDeleting As velnenixPARowChangeEventHandler
        
        Public Event velnenixPARowDeleted As velnenixPARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsmbPARow(ByVal row As velnenixPARow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
