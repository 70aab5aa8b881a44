Namespace ZALTETOR.jalleRoTableAdapters
    
    Partial Public Class velnenixPATableAdapter
        Inherits jalleRoTableAdapter
        
#Region "Métodos de Insert"
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                        ByVal codigoDependente As String,  _
                        ByVal codigoTitular As String) As Integer
            If (versao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(versao,String)
            End If
            If (tipoServico Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(tipoServico,String)
            End If
            If (tipoOperacao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(tipoOperacao,String)
            End If
            If (tipoIDUB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(tipoIDUB,String)
            End If
            If (codigoIDUB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(codigoIDUB,String)
            End If
            If (codigoEmpresa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(codigoEmpresa,String)
            End If
            If (codigoPlano Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(codigoPlano,String)
            End If
            If (nome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(nome,String)
            End If
            If (dataNascimento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(dataNascimento,String)
            End If
            If (dataValidade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(dataValidade,String)
            End If
            If (dataAdmissao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(dataAdmissao,String)
            End If
            If (sexo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(sexo,String)
            End If
            If (estadoCivil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(estadoCivil,String)
            End If
            If (secaoChapa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(secaoChapa,String)
            End If
            If (carteiraProfissional Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(carteiraProfissional,String)
            End If
            If (serie Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(serie,String)
            End If
            If (rg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(rg,String)
            End If
            If (cartaoNS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(cartaoNS,String)
            End If
            If (pis Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(pis,String)
            End If
            If (cpf Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(cpf,String)
            End If
            If (nomeMae Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(nomeMae,String)
            End If
            If (coleta Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(coleta,String)
            End If
            If (resgate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(resgate,String)
            End If
            If (remissao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(remissao,String)
            End If
            If (acidenteTrabalho Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(acidenteTrabalho,String)
            End If
            If (logradouroResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(logradouroResidencial,String)
            End If
            If (numeroResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(numeroResidencial,String)
            End If
            If (complementoResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(complementoResidencial,String)
            End If
            If (bairroResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(bairroResidencial,String)
            End If
            If (cidadeResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(cidadeResidencial,String)
            End If
            If (ufResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(ufResidencial,String)
            End If
            If (cepResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(cepResidencial,String)
            End If
            If (dddResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(dddResidencial,String)
            End If
            If (foneResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(foneResidencial,String)
            End If
            If (ramalResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(ramalResidencial,String)
            End If
            If (faxResidencial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(faxResidencial,String)
            End If
            If (logradouroComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(logradouroComercial,String)
            End If
            If (numeroComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(numeroComercial,String)
            End If
            If (complementoComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(complementoComercial,String)
            End If
            If (bairroComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(bairroComercial,String)
            End If
            If (cidadeComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(cidadeComercial,String)
            End If
            If (ufComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ufComercial,String)
            End If
            If (cepComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(cepComercial,String)
            End If
            If (dddComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(dddComercial,String)
            End If
            If (foneComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(foneComercial,String)
            End If
            If (ramalComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(ramalComercial,String)
            End If
            If (faxComercial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(faxComercial,String)
            End If
            If (novoCodigoIdentificacao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(novoCodigoIdentificacao,String)
            End If
            If (tipoFuncionario Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(tipoFuncionario,String)
            End If
            If (dataDemissao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(dataDemissao,String)
            End If
            If (vigenciaInicial Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(vigenciaInicial,String)
            End If
            If (usoEmpresa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(usoEmpresa,String)
            End If
            If (nomePai Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(nomePai,String)
            End If
            If (escolaridade Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(escolaridade,String)
            End If
            If (raca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(raca,String)
            End If
            If (codigoDepartamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(codigoDepartamento,String)
            End If
            If (codigoSecao Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(codigoSecao,String)
            End If
            If (codigoUP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(codigoUP,String)
            End If
            If (siglaOrgaoEmissor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(siglaOrgaoEmissor,String)
            End If
            If (ufRG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(ufRG,String)
            End If
            If (dataExpedicaoRG Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(dataExpedicaoRG,String)
            End If
            If (codigoBanco Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(codigoBanco,String)
            End If
            If (codigoAgencia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(codigoAgencia,String)
            End If
            If (numeroContaCorrente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(numeroContaCorrente,String)
            End If
            If (digitoContaCorrente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(digitoContaCorrente,String)
            End If
            If (cepAtendimento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(cepAtendimento,String)
            End If
            If (valorPlano Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(valorPlano,String)
            End If
            If (codigoBancoDebAut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(codigoBancoDebAut,String)
            End If
            If (codigoAgenciaDebAut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(codigoAgenciaDebAut,String)
            End If
            If (digitoAgenciaDebAut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(digitoAgenciaDebAut,String)
            End If
            If (numeroContaCorrenteDebAut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(numeroContaCorrenteDebAut,String)
            End If
            If (digitoContaCorrenteDebAut Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(digitoContaCorrenteDebAut,String)
            End If
            If (registroCartorio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(registroCartorio,String)
            End If
            If (codigoDependente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(codigoDependente,String)
            End If
            If (codigoTitular Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(codigoTitular,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
#End Region
    End Class
    
End Namespace
