Namespace ZALTETOR
Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            RaiseEvent velnenixPARowChanged(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent velnenixPARowChanging(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent velnenixPARowDeleted(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent velnenixPARowDeleting(Me, New velnenixPARowChangeEvent(CType(e.Row,velnenixPARow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesmbPARow(ByVal row As velnenixPARow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "velnenixPADataTable"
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
    Partial Public Class velnenixSitEmpresaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columncodigoPA As Global.System.Data.DataColumn
        
        Private columnversao As Global.System.Data.DataColumn
        
        Private columntipoServico As Global.System.Data.DataColumn
        
        Private columntipoOperacao As Global.System.Data.DataColumn
        
        Private columncodigoEmpresa As Global.System.Data.DataColumn
        
        Private columnusoEmpresa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "velnenixSitEmpresa"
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
        Public ReadOnly Property codigoPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoPA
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
        Public ReadOnly Property codigoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigoEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusoEmpresa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As velnenixSitEmpresaRow
            Get
                Return CType(Me.Rows(index),velnenixSitEmpresaRow)
            End Get
        End Property
        
        Public Event velnenixSitEmpresaRowChanging As velnenixSitEmpresaRowChangeEventHandler
        
        Public Event velnenixSitEmpresaRowChanged As velnenixSitEmpresaRowChangeEventHandler
        
        Public Event velnenixSitEmpresaRowDeleting As velnenixSitEmpresaRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
