Namespace ZALTETOR
Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faxResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.faxResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faxResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.faxResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logradouroComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.logradouroComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logradouroComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.logradouroComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.numeroComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.numeroComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complementoComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.complementoComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complementoComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.complementoComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bairroComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.bairroComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bairroComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.bairroComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cidadeComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cidadeComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidadeComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cidadeComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ufComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.ufComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ufComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.ufComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cepComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cepComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dddComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dddComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dddComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dddComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foneComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.foneComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'foneComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.foneComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramalComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.ramalComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramalComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.ramalComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property faxComercial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.faxComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faxComercial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.faxComercialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property novoCodigoIdentificacao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.novoCodigoIdentificacaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'novoCodigoIdentificacao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.novoCodigoIdentificacaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipoFuncionario() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.tipoFuncionarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tipoFuncionario' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.tipoFuncionarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataDemissao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dataDemissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataDemissao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dataDemissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vigenciaInicial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.vigenciaInicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vigenciaInicial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.vigenciaInicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property usoEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.usoEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'usoEmpresa' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.usoEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomePai() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.nomePaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomePai' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.nomePaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property escolaridade() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.escolaridadeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'escolaridade' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.escolaridadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property raca() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.racaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'raca' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.racaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoDepartamento' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoDepartamentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoSecao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoSecaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoSecao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoSecaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoUP() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoUP' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property siglaOrgaoEmissor() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.siglaOrgaoEmissorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'siglaOrgaoEmissor' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.siglaOrgaoEmissorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ufRG() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.ufRGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ufRG' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.ufRGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataExpedicaoRG() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dataExpedicaoRGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dataExpedicaoRG' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dataExpedicaoRGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoBanco() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.codigoBancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoBanco' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.codigoBancoColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
End Namespace
