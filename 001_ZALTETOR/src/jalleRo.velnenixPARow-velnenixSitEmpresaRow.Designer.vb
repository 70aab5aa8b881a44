Namespace ZALTETOR
Partial Public Class jalleRo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class velnenixPARow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoFuncionarioNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.tipoFuncionarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoFuncionarioNull()
            Me(Me.tablesmbPA.tipoFuncionarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataDemissaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dataDemissaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataDemissaoNull()
            Me(Me.tablesmbPA.dataDemissaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvigenciaInicialNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.vigenciaInicialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvigenciaInicialNull()
            Me(Me.tablesmbPA.vigenciaInicialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsusoEmpresaNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.usoEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetusoEmpresaNull()
            Me(Me.tablesmbPA.usoEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomePaiNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.nomePaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomePaiNull()
            Me(Me.tablesmbPA.nomePaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsescolaridadeNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.escolaridadeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetescolaridadeNull()
            Me(Me.tablesmbPA.escolaridadeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsracaNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.racaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetracaNull()
            Me(Me.tablesmbPA.racaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoDepartamentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoDepartamentoNull()
            Me(Me.tablesmbPA.codigoDepartamentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoSecaoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoSecaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoSecaoNull()
            Me(Me.tablesmbPA.codigoSecaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoUPNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoUPNull()
            Me(Me.tablesmbPA.codigoUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssiglaOrgaoEmissorNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.siglaOrgaoEmissorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsiglaOrgaoEmissorNull()
            Me(Me.tablesmbPA.siglaOrgaoEmissorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsufRGNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.ufRGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetufRGNull()
            Me(Me.tablesmbPA.ufRGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataExpedicaoRGNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.dataExpedicaoRGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataExpedicaoRGNull()
            Me(Me.tablesmbPA.dataExpedicaoRGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoBancoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoBancoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoBancoNull()
            Me(Me.tablesmbPA.codigoBancoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoAgenciaNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoAgenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoAgenciaNull()
            Me(Me.tablesmbPA.codigoAgenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroContaCorrenteNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.numeroContaCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroContaCorrenteNull()
            Me(Me.tablesmbPA.numeroContaCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdigitoContaCorrenteNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.digitoContaCorrenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdigitoContaCorrenteNull()
            Me(Me.tablesmbPA.digitoContaCorrenteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscepAtendimentoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.cepAtendimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcepAtendimentoNull()
            Me(Me.tablesmbPA.cepAtendimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorPlanoNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.valorPlanoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorPlanoNull()
            Me(Me.tablesmbPA.valorPlanoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoBancoDebAutNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoBancoDebAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoBancoDebAutNull()
            Me(Me.tablesmbPA.codigoBancoDebAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoAgenciaDebAutNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoAgenciaDebAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoAgenciaDebAutNull()
            Me(Me.tablesmbPA.codigoAgenciaDebAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdigitoAgenciaDebAutNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.digitoAgenciaDebAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdigitoAgenciaDebAutNull()
            Me(Me.tablesmbPA.digitoAgenciaDebAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumeroContaCorrenteDebAutNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.numeroContaCorrenteDebAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumeroContaCorrenteDebAutNull()
            Me(Me.tablesmbPA.numeroContaCorrenteDebAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdigitoContaCorrenteDebAutNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.digitoContaCorrenteDebAutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdigitoContaCorrenteDebAutNull()
            Me(Me.tablesmbPA.digitoContaCorrenteDebAutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsregistroCartorioNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.registroCartorioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetregistroCartorioNull()
            Me(Me.tablesmbPA.registroCartorioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoTitularNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoTitularColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoTitularNull()
            Me(Me.tablesmbPA.codigoTitularColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodigoDependenteNull() As Boolean
            Return Me.IsNull(Me.tablesmbPA.codigoDependenteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodigoDependenteNull()
            Me(Me.tablesmbPA.codigoDependenteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class velnenixSitEmpresaRow
        Inherits Global.System.Data.DataRow
        
        Private tablesmbSitEmpresa As velnenixSitEmpresaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesmbSitEmpresa = CType(Me.Table,velnenixSitEmpresaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo() As Integer
            Get
                Return CType(Me(Me.tablesmbSitEmpresa.codigoColumn),Integer)
            End Get
            Set
                Me(Me.tablesmbSitEmpresa.codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigoPA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesmbSitEmpresa.codigoPAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codigoPA' in table 'velnenixSitEmpresa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesmbSitEmpresa.codigoPAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
