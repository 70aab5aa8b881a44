Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoAgencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoAgenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoAgencia' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoAgenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroContaCorrente() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.numeroContaCorrenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroContaCorrente' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.numeroContaCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property digitoContaCorrente() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.digitoContaCorrenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'digitoContaCorrente' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.digitoContaCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepAtendimento() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cepAtendimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepAtendimento' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cepAtendimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valorPlano() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.valorPlanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'valorPlano' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.valorPlanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoBancoDebAut() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoBancoDebAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoBancoDebAut' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoBancoDebAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoAgenciaDebAut() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoAgenciaDebAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoAgenciaDebAut' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoAgenciaDebAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property digitoAgenciaDebAut() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.digitoAgenciaDebAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'digitoAgenciaDebAut' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.digitoAgenciaDebAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroContaCorrenteDebAut() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.numeroContaCorrenteDebAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroContaCorrenteDebAut' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.numeroContaCorrenteDebAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property digitoContaCorrenteDebAut() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.digitoContaCorrenteDebAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'digitoContaCorrenteDebAut' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.digitoContaCorrenteDebAutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property registroCartorio() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.registroCartorioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'registroCartorio' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.registroCartorioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoTitular() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoTitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoTitular' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoTitularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoDependente() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoDependenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoDependente' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoDependenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsversaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.versaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetversaoNull()
            Me(Me.tablesmbPA.versaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoServicoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.tipoServicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoServicoNull()
            Me(Me.tablesmbPA.tipoServicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoOperacaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.tipoOperacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoOperacaoNull()
            Me(Me.tablesmbPA.tipoOperacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoIDUBNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.tipoIDUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoIDUBNull()
            Me(Me.tablesmbPA.tipoIDUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoIDUBNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoIDUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoIDUBNull()
            Me(Me.tablesmbPA.codigoIDUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoEmpresaNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoEmpresaNull()
            Me(Me.tablesmbPA.codigoEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoPlanoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoPlanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoPlanoNull()
            Me(Me.tablesmbPA.codigoPlanoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tablesmbPA.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNascimentoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dataNascimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNascimentoNull()
            Me(Me.tablesmbPA.dataNascimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataValidadeNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dataValidadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataValidadeNull()
            Me(Me.tablesmbPA.dataValidadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataAdmissaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dataAdmissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataAdmissaoNull()
            Me(Me.tablesmbPA.dataAdmissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.sexoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexoNull()
            Me(Me.tablesmbPA.sexoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsestadoCivilNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.estadoCivilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetestadoCivilNull()
            Me(Me.tablesmbPA.estadoCivilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssecaoChapaNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.secaoChapaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsecaoChapaNull()
            Me(Me.tablesmbPA.secaoChapaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscarteiraProfissionalNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.carteiraProfissionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcarteiraProfissionalNull()
            Me(Me.tablesmbPA.carteiraProfissionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserieNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.serieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserieNull()
            Me(Me.tablesmbPA.serieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrgNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.rgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrgNull()
            Me(Me.tablesmbPA.rgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscartaoNSNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cartaoNSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcartaoNSNull()
            Me(Me.tablesmbPA.cartaoNSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspisNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.pisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpisNull()
            Me(Me.tablesmbPA.pisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpfNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cpfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpfNull()
            Me(Me.tablesmbPA.cpfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeMaeNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.nomeMaeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeMaeNull()
            Me(Me.tablesmbPA.nomeMaeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoletaNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.coletaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoletaNull()
            Me(Me.tablesmbPA.coletaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresgateNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.resgateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresgateNull()
            Me(Me.tablesmbPA.resgateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsremissaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.remissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetremissaoNull()
            Me(Me.tablesmbPA.remissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacidenteTrabalhoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.acidenteTrabalhoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacidenteTrabalhoNull()
            Me(Me.tablesmbPA.acidenteTrabalhoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogradouroResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.logradouroResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogradouroResidencialNull()
            Me(Me.tablesmbPA.logradouroResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.numeroResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroResidencialNull()
            Me(Me.tablesmbPA.numeroResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementoResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.complementoResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementoResidencialNull()
            Me(Me.tablesmbPA.complementoResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbairroResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.bairroResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbairroResidencialNull()
            Me(Me.tablesmbPA.bairroResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidadeResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cidadeResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidadeResidencialNull()
            Me(Me.tablesmbPA.cidadeResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsufResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.ufResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetufResidencialNull()
            Me(Me.tablesmbPA.ufResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cepResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepResidencialNull()
            Me(Me.tablesmbPA.cepResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdddResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dddResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdddResidencialNull()
            Me(Me.tablesmbPA.dddResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfoneResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.foneResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfoneResidencialNull()
            Me(Me.tablesmbPA.foneResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsramalResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.ramalResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetramalResidencialNull()
            Me(Me.tablesmbPA.ramalResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxResidencialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.faxResidencialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxResidencialNull()
            Me(Me.tablesmbPA.faxResidencialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogradouroComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.logradouroComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogradouroComercialNull()
            Me(Me.tablesmbPA.logradouroComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.numeroComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroComercialNull()
            Me(Me.tablesmbPA.numeroComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementoComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.complementoComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementoComercialNull()
            Me(Me.tablesmbPA.complementoComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbairroComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.bairroComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbairroComercialNull()
            Me(Me.tablesmbPA.bairroComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscidadeComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cidadeComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcidadeComercialNull()
            Me(Me.tablesmbPA.cidadeComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsufComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.ufComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetufComercialNull()
            Me(Me.tablesmbPA.ufComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cepComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepComercialNull()
            Me(Me.tablesmbPA.cepComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdddComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dddComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdddComercialNull()
            Me(Me.tablesmbPA.dddComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfoneComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.foneComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfoneComercialNull()
            Me(Me.tablesmbPA.foneComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsramalComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.ramalComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetramalComercialNull()
            Me(Me.tablesmbPA.ramalComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxComercialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.faxComercialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxComercialNull()
            Me(Me.tablesmbPA.faxComercialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnovoCodigoIdentificacaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.novoCodigoIdentificacaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnovoCodigoIdentificacaoNull()
            Me(Me.tablesmbPA.novoCodigoIdentificacaoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
