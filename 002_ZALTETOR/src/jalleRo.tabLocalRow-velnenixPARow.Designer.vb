Option Strict Off
Option Explicit On

Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabLocalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalNull() As Boolean
            Return Me.IsNull(Me.tabletabLocal.LocalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalNull()
            Me(Me.tabletabLocal.LocalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabPlanoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabPlano As tabPlanoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabPlano = CType(Me.Table,tabPlanoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tabletabPlano.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tabletabPlano.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plano() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabPlano.PlanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plano' in table 'tabPlano' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabPlano.PlanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlanoNull() As Boolean
            Return Me.IsNull(Me.tabletabPlano.PlanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlanoNull()
            Me(Me.tabletabPlano.PlanoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabTipoContratacaoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabTipoContratacao As tabTipoContratacaoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabTipoContratacao = CType(Me.Table,tabTipoContratacaoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tabletabTipoContratacao.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tabletabTipoContratacao.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoContratacao() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTipoContratacao.TipoContratacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoContratacao' in table 'tabTipoContratacao' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTipoContratacao.TipoContratacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoContratacaoNull() As Boolean
            Return Me.IsNull(Me.tabletabTipoContratacao.TipoContratacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoContratacaoNull()
            Me(Me.tabletabTipoContratacao.TipoContratacaoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabTipoMovimentoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabTipoMovimento As tabTipoMovimentoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabTipoMovimento = CType(Me.Table,tabTipoMovimentoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tabletabTipoMovimento.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tabletabTipoMovimento.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoMovimento() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTipoMovimento.TipoMovimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoMovimento' in table 'tabTipoMovimento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTipoMovimento.TipoMovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipoMovimentoNull() As Boolean
            Return Me.IsNull(Me.tabletabTipoMovimento.TipoMovimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipoMovimentoNull()
            Me(Me.tabletabTipoMovimento.TipoMovimentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabUFRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabUF As tabUFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabUF = CType(Me.Table,tabUFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UF() As String
            Get
                Return CType(Me(Me.tabletabUF.UFColumn),String)
            End Get
            Set
                Me(Me.tabletabUF.UFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Estado() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabUF.EstadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado' in table 'tabUF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabUF.EstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tabletabUF.EstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEstadoNull()
            Me(Me.tabletabUF.EstadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabUPRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabUP As tabUPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabUP = CType(Me.Table,tabUPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tabletabUP.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tabletabUP.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabUP.UPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UP' in table 'tabUP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabUP.UPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUPNull() As Boolean
            Return Me.IsNull(Me.tabletabUP.UPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUPNull()
            Me(Me.tabletabUP.UPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class velnenixDCSRow
        Inherits Global.System.Data.DataRow
        
        Private tablesmbDCS As velnenixDCSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesmbDCS = CType(Me.Table,velnenixDCSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablesmbDCS.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablesmbDCS.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoPA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesmbDCS.codigoPAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoPA' in table 'velnenixDCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbDCS.codigoPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declaracaoSaude() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbDCS.declaracaoSaudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'declaracaoSaude' in table 'velnenixDCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbDCS.declaracaoSaudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroPergunta() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbDCS.numeroPerguntaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroPergunta' in table 'velnenixDCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbDCS.numeroPerguntaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbDCS.cidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cid' in table 'velnenixDCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbDCS.cidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property esclarecimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbDCS.esclarecimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'esclarecimento' in table 'velnenixDCS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbDCS.esclarecimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoPANull() As Boolean
            Return Me.IsNull(Me.tablesmbDCS.codigoPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoPANull()
            Me(Me.tablesmbDCS.codigoPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeclaracaoSaudeNull() As Boolean
            Return Me.IsNull(Me.tablesmbDCS.declaracaoSaudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeclaracaoSaudeNull()
            Me(Me.tablesmbDCS.declaracaoSaudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroPerguntaNull() As Boolean
            Return Me.IsNull(Me.tablesmbDCS.numeroPerguntaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroPerguntaNull()
            Me(Me.tablesmbDCS.numeroPerguntaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidNull() As Boolean
            Return Me.IsNull(Me.tablesmbDCS.cidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidNull()
            Me(Me.tablesmbDCS.cidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsesclarecimentoNull() As Boolean
            Return Me.IsNull(Me.tablesmbDCS.esclarecimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetesclarecimentoNull()
            Me(Me.tablesmbDCS.esclarecimentoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class velnenixPARow
        Inherits Global.System.Data.DataRow
        
        Private tablesmbPA As velnenixPADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesmbPA = CType(Me.Table,velnenixPADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablesmbPA.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablesmbPA.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property versao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.versaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'versao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.versaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoServico() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.tipoServicoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoServico' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.tipoServicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoOperacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.tipoOperacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoOperacao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.tipoOperacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoIDUB() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.tipoIDUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoIDUB' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.tipoIDUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoIDUB() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoIDUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoIDUB' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoIDUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoEmpresa' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoPlano() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoPlanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoPlano' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoPlanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nome' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataNascimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dataNascimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataNascimento' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dataNascimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataValidade() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dataValidadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataValidade' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dataValidadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataAdmissao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dataAdmissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataAdmissao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dataAdmissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sexo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.sexoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sexo' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.sexoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property estadoCivil() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.estadoCivilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'estadoCivil' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.estadoCivilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property secaoChapa() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.secaoChapaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'secaoChapa' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.secaoChapaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property carteiraProfissional() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.carteiraProfissionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carteiraProfissional' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.carteiraProfissionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serie() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.serieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serie' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.serieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rg() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.rgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rg' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.rgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cartaoNS() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cartaoNSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cartaoNS' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cartaoNSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
