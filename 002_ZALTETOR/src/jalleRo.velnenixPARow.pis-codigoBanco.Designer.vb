Option Strict Off
Option Explicit On

Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pis() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.pisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pis' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.pisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpf() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cpfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpf' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cpfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomeMae() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.nomeMaeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nomeMae' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.nomeMaeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coleta() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.coletaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coleta' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.coletaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resgate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.resgateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resgate' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.resgateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property remissao() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.remissaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remissao' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.remissaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acidenteTrabalho() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.acidenteTrabalhoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acidenteTrabalho' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.acidenteTrabalhoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logradouroResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.logradouroResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'logradouroResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.logradouroResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numeroResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.numeroResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numeroResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.numeroResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complementoResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.complementoResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complementoResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.complementoResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bairroResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.bairroResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bairroResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.bairroResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cidadeResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cidadeResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cidadeResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cidadeResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ufResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.ufResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ufResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.ufResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cepResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.cepResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.cepResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dddResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.dddResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dddResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.dddResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foneResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.foneResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'foneResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.foneResidencialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ramalResidencial() As String
            Get
                Try 
                    Return CType(Me(Me.tablesmbPA.ramalResidencialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ramalResidencial' in table 'velnenixPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbPA.ramalResidencialColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
