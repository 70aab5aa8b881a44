Option Strict Off
Option Explicit On

Namespace ZALTETOR.jalleRoTableAdapters
    
    Partial Public Class velnenixPATableAdapter
        Inherits jalleRoTableAdapter
        
        ''' <summary>
        ''' DataObjectMethodAttribute with Update and True marks this overload as the default update
        ''' method offered by data-source designers. DebuggerNonUserCode makes the debugger step
        ''' over it. The arguments come in two halves: 75 new values, then Original_codigo followed
        ''' by the 75 originals in the same column order. The originals must describe the row as it
        ''' was read, not as it is being changed to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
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
                    ByVal codigoTitular As String,  _
                    ByVal Original_codigo As Integer,  _
                    ByVal Original_versao As String,  _
                    ByVal Original_tipoServico As String,  _
                    ByVal Original_tipoOperacao As String,  _
                    ByVal Original_tipoIDUB As String,  _
                    ByVal Original_codigoIDUB As String,  _
                    ByVal Original_codigoEmpresa As String,  _
                    ByVal Original_codigoPlano As String,  _
                    ByVal Original_nome As String,  _
                    ByVal Original_dataNascimento As String,  _
                    ByVal Original_dataValidade As String,  _
                    ByVal Original_dataAdmissao As String,  _
                    ByVal Original_sexo As String,  _
                    ByVal Original_estadoCivil As String,  _
                    ByVal Original_secaoChapa As String,  _
                    ByVal Original_carteiraProfissional As String,  _
                    ByVal Original_serie As String,  _
                    ByVal Original_rg As String,  _
                    ByVal Original_cartaoNS As String,  _
                    ByVal Original_pis As String,  _
                    ByVal Original_cpf As String,  _
                    ByVal Original_nomeMae As String,  _
                    ByVal Original_coleta As String,  _
                    ByVal Original_resgate As String,  _
                    ByVal Original_remissao As String,  _
                    ByVal Original_acidenteTrabalho As String,  _
                    ByVal Original_logradouroResidencial As String,  _
                    ByVal Original_numeroResidencial As String,  _
                    ByVal Original_complementoResidencial As String,  _
                    ByVal Original_bairroResidencial As String,  _
                    ByVal Original_cidadeResidencial As String,  _
                    ByVal Original_ufResidencial As String,  _
                    ByVal Original_cepResidencial As String,  _
                    ByVal Original_dddResidencial As String,  _
                    ByVal Original_foneResidencial As String,  _
                    ByVal Original_ramalResidencial As String,  _
                    ByVal Original_faxResidencial As String,  _
                    ByVal Original_logradouroComercial As String,  _
                    ByVal Original_numeroComercial As String,  _
                    ByVal Original_complementoComercial As String,  _
                    ByVal Original_bairroComercial As String,  _
                    ByVal Original_cidadeComercial As String,  _
                    ByVal Original_ufComercial As String,  _
                    ByVal Original_cepComercial As String,  _
                    ByVal Original_dddComercial As String,  _
                    ByVal Original_foneComercial As String,  _
                    ByVal Original_ramalComercial As String,  _
                    ByVal Original_faxComercial As String,  _
                    ByVal Original_novoCodigoIdentificacao As String,  _
                    ByVal Original_tipoFuncionario As String,  _
                    ByVal Original_dataDemissao As String,  _
                    ByVal Original_vigenciaInicial As String,  _
                    ByVal Original_usoEmpresa As String,  _
                    ByVal Original_nomePai As String,  _
                    ByVal Original_escolaridade As String,  _
                    ByVal Original_raca As String,  _
                    ByVal Original_codigoDepartamento As String,  _
                    ByVal Original_codigoSecao As String,  _
                    ByVal Original_codigoUP As String,  _
                    ByVal Original_siglaOrgaoEmissor As String,  _
                    ByVal Original_ufRG As String,  _
                    ByVal Original_dataExpedicaoRG As String,  _
                    ByVal Original_codigoBanco As String,  _
                    ByVal Original_codigoAgencia As String,  _
                    ByVal Original_numeroContaCorrente As String,  _
                    ByVal Original_digitoContaCorrente As String,  _
                    ByVal Original_cepAtendimento As String,  _
                    ByVal Original_valorPlano As String,  _
                    ByVal Original_codigoBancoDebAut As String,  _
                    ByVal Original_codigoAgenciaDebAut As String,  _
                    ByVal Original_digitoAgenciaDebAut As String,  _
                    ByVal Original_numeroContaCorrenteDebAut As String,  _
                    ByVal Original_digitoContaCorrenteDebAut As String,  _
                    ByVal Original_registroCartorio As String,  _
                    ByVal Original_codigoDependente As String,  _
                    ByVal Original_codigoTitular As String) As Integer
            ' Parameters are set by position, not by name, so indexes 0 to 74 must follow the
            ' parameter order of UpdateCommand exactly. The 75 new values follow the argument
            ' order, from versao at 0 to codigoTitular at 74. Only Nothing becomes DBNull. An
            ' empty string is not Nothing and goes to the command as an empty string, so a caller
            ' that wants a column set to NULL must pass Nothing.
            If (versao Is Nothing) Then
                ' Both branches write slot 0, so the value left there by an earlier call is always
                ' replaced. The new value and the original pair for versao, at 76 and 77, are set
                ' independently of each other. A caller may therefore pass Nothing here while
                ' Original_versao still carries text, or the other way round. Each of the 75
                ' string columns follows this same rule.
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' CType from String to String changes nothing. Every column travels as text, dates
                ' and valorPlano included. No date or number format is checked or converted here,
                ' and the value reaches the command exactly as the caller formatted it.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(versao, String)
            End If
            ' tipoServico is column 1 of the new block. Its original value is at 79, not 76,
            ' because each original takes two slots after Original_codigo. The distance from a new
            ' slot k to its original value slot is 77 + k, so it grows by one per column: 78 for
            ' this column and 79 for the next.
            If (tipoServico Is Nothing) Then
                ' If the UpdateCommand has fewer parameters than the indexes used here, an indexer
                ' throws during these assignments. That happens before the connection is touched
                ' and before anything is executed, so no partial update reaches the database.
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' The If and the Else each assign exactly one slot. Slot 1 is therefore written on
                ' every call, whichever branch runs.
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(tipoServico, String)
            End If
            ' tipoOperacao is column 2. Its original flag is at 76 + 2 × 2 = 80 and its original
            ' value at 81.
            If (tipoOperacao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(tipoOperacao, String)
            End If
            ' tipoIDUB, column 3, has its original pair at 82 and 83.
            If (tipoIDUB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(tipoIDUB, String)
            End If
            ' codigoIDUB is column 4 and codigoEmpresa is column 5. Their originals sit at 84/85
            ' and 86/87, which gives new-to-original-value gaps of 81 and 82.
            If (codigoIDUB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(codigoIDUB, String)
            End If
            If (codigoEmpresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(codigoEmpresa, String)
            End If
            ' codigoPlano, column 6, is compared again through the original pair at 88 and 89.
            If (codigoPlano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(codigoPlano, String)
            End If
            ' Slot 7 receives nome exactly as given. Leading or trailing spaces are kept, because
            ' nothing in this method trims or normalises text.
            If (nome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(nome, String)
            End If
            ' dataNascimento, dataValidade and dataAdmissao are strings. A malformed date is not
            ' rejected here and only fails, if at all, where the command or the database reads it.
            If (dataNascimento Is Nothing) Then
                ' The three date columns 8, 9 and 10 have original pairs at 92/93, 94/95 and
                ' 96/97. The originals are sent unchanged, like the new values, so they have to
                ' use the same text the row held when it was read.
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(dataNascimento, String)
            End If
            If (dataValidade Is Nothing) Then
                ' dataValidade is column 9. An empty string here is sent as text, not as DBNull.
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(dataValidade, String)
            End If
            If (dataAdmissao Is Nothing) Then
                ' dataAdmissao is column 10, the last of the three consecutive date slots.
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(dataAdmissao, String)
            End If
            ' sexo and estadoCivil, columns 11 and 12, take one slot each here and two-slot pairs
            ' later, at 98/99 and 100/101.
            If (sexo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(sexo, String)
            End If
            If (estadoCivil Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(estadoCivil, String)
            End If
            ' secaoChapa, carteiraProfissional and serie fill slots 13 to 15. Their originals run
            ' from 102 to 107.
            If (secaoChapa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(secaoChapa, String)
            End If
            If (carteiraProfissional Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(carteiraProfissional, String)
            End If
            If (serie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(serie, String)
            End If
            ' rg, cartaoNS, pis and cpf take slots 16 to 19 as strings. Leading zeros in them
            ' reach the command intact, because no numeric conversion happens. Their originals
            ' occupy 108 to 115.
            If (rg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(rg, String)
            End If
            If (cartaoNS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(cartaoNS, String)
            End If
            If (pis Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(pis, String)
            End If
            If (cpf Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(cpf, String)
            End If
            ' nomeMae is column 20, with its original pair at 116 and 117.
            If (nomeMae Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(nomeMae, String)
            End If
            ' coleta, resgate, remissao and acidenteTrabalho fill slots 21 to 24. The next slot,
            ' 25, starts the residential address block.
            If (coleta Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(coleta, String)
            End If
            If (resgate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(resgate, String)
            End If
            If (remissao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(remissao, String)
            End If
            If (acidenteTrabalho Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(acidenteTrabalho, String)
            End If
            ' Residential address block, at parameters 25 to 35. The commercial block at 36 to 46
            ' repeats the same eleven fields in the same order. A layout change in one block must
            ' be mirrored in the other and in their originals, at 126 to 147 and 148 to 169.
            If (logradouroResidencial Is Nothing) Then
                ' logradouroResidencial is offset 0 of the eleven-field address layout. Its
                ' commercial counterpart, logradouroComercial, sits 11 slots later at 36.
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(logradouroResidencial, String)
            End If
            If (numeroResidencial Is Nothing) Then
                ' Inside either address block a field keeps the same offset. numero is offset 1,
                ' so it sits at 26 here and at 37 in the commercial block.
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(numeroResidencial, String)
            End If
            If (complementoResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(complementoResidencial, String)
            End If
            If (bairroResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(bairroResidencial, String)
            End If
            If (cidadeResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(cidadeResidencial, String)
            End If
            If (ufResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ufResidencial, String)
            End If
            ' cepResidencial is offset 6, slot 31. Its commercial twin cepComercial is at 42.
            ' Their originals are at 138/139 and 160/161, since 76 + 2 × 31 = 138 and 76 + 2 × 42
            ' = 160.
            If (cepResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(cepResidencial, String)
            End If
            ' ddd, fone and ramal of the residential block take slots 32 to 34 as three separate
            ' strings. Nothing here joins or splits them.
            If (dddResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(dddResidencial, String)
            End If
            If (foneResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(foneResidencial, String)
            End If
            If (ramalResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(ramalResidencial, String)
            End If
            ' faxResidencial, offset 10, is the last residential field at 35. The following slot,
            ' 36, opens the commercial block.
            If (faxResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(faxResidencial, String)
            End If
            ' Commercial address block, at 36 to 46, with the same field order as the residential
            ' block. Its originals start at 76 + 2 × 36 = 148.
            If (logradouroComercial Is Nothing) Then
                ' logradouroComercial is at 36, and 36 − 25 = 11, the length of one address block.
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(logradouroComercial, String)
            End If
            If (numeroComercial Is Nothing) Then
                ' numeroComercial is offset 1 of the commercial block, slot 37, and its original
                ' value is at 77 + 2 × 37 = 151.
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(numeroComercial, String)
            End If
            If (complementoComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(complementoComercial, String)
            End If
            If (bairroComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(bairroComercial, String)
            End If
            If (cidadeComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(cidadeComercial, String)
            End If
            If (ufComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(ufComercial, String)
            End If
            If (cepComercial Is Nothing) Then
                ' cepComercial, offset 6, is slot 42. That is exactly 11 slots after
                ' cepResidencial at 31.
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(cepComercial, String)
            End If
            If (dddComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(dddComercial, String)
            End If
            If (foneComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(foneComercial, String)
            End If
            If (ramalComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(ramalComercial, String)
            End If
            If (faxComercial Is Nothing) Then
                ' faxComercial at 46 closes the commercial block. Its original pair is 168 and
                ' 169.
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(faxComercial, String)
            End If
            ' novoCodigoIdentificacao is written at 47 like any other new value. This method never
            ' compares it with Original_codigo and never uses it to pick the row.
            If (novoCodigoIdentificacao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(novoCodigoIdentificacao, String)
            End If
            If (tipoFuncionario Is Nothing) Then
                ' tipoFuncionario is column 48, with its original pair at 172 and 173.
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(tipoFuncionario, String)
            End If
            ' dataDemissao and vigenciaInicial, at 49 and 50, are date-like text with no
            ' conversion, like slots 8 to 10. Their originals are 174/175 and 176/177.
            If (dataDemissao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(dataDemissao, String)
            End If
            If (vigenciaInicial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(vigenciaInicial, String)
            End If
            ' usoEmpresa is column 51. Its original flag is at 76 + 102 = 178 and its value at
            ' 179.
            If (usoEmpresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(usoEmpresa, String)
            End If
            ' nomePai, escolaridade and raca fill 52 to 54. Their originals run from 180 to 185.
            If (nomePai Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(nomePai, String)
            End If
            If (escolaridade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(escolaridade, String)
            End If
            If (raca Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(raca, String)
            End If
            ' codigoDepartamento, codigoSecao and codigoUP take 55 to 57 as strings, so a code
            ' such as "007" keeps its zeros. Their originals are at 186 to 191.
            If (codigoDepartamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(codigoDepartamento, String)
            End If
            If (codigoSecao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(codigoSecao, String)
            End If
            If (codigoUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(codigoUP, String)
            End If
            ' siglaOrgaoEmissor, ufRG and dataExpedicaoRG, at 58 to 60, are the last fields before
            ' the first account group. Their originals run from 192 to 197.
            If (siglaOrgaoEmissor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(siglaOrgaoEmissor, String)
            End If
            If (ufRG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(ufRG, String)
            End If
            If (dataExpedicaoRG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(dataExpedicaoRG, String)
            End If
            ' The first account group runs from 61 to 64. The DebAut group at 67 to 71 has an
            ' extra digitoAgenciaDebAut at 69, so the two groups are not index-aligned field for
            ' field. Copying one block to build the other needs the indexes recounted.
            If (codigoBanco Is Nothing) Then
                ' codigoBanco at 61 has its original at 198/199. The DebAut bank code at 67 has
                ' its original at 210/211, twelve slots further on.
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(codigoBanco, String)
            End If
            If (codigoAgencia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(codigoAgencia, String)
            End If
            If (numeroContaCorrente Is Nothing) Then
                ' numeroContaCorrente is slot 63. Its DebAut counterpart is at 70, seven slots
                ' later and not six, because of the extra DebAut agency digit.
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(numeroContaCorrente, String)
            End If
            If (digitoContaCorrente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(digitoContaCorrente, String)
            End If
            If (cepAtendimento Is Nothing) Then
                ' cepAtendimento sits at 65, between the two account groups. Its original pair is
                ' at 76 + 130 = 206 and 207.
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(cepAtendimento, String)
            End If
            ' valorPlano is passed as text with no numeric parsing. "10,50" and "10.50" both reach
            ' the command unchanged, and any decimal-separator handling happens outside this
            ' method.
            If (valorPlano Is Nothing) Then
                ' Original_valorPlano at 209 also travels as text. "10.50" and "10.5" therefore
                ' reach the command as different strings, even though they may name the same
                ' amount.
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(valorPlano, String)
            End If
            ' DebAut group, at 67 to 71. Its originals run from 76 + 2 × 67 = 210 to 76 + 2 × 71 +
            ' 1 = 219.
            If (codigoBancoDebAut Is Nothing) Then
                ' codigoBancoDebAut, at 67, is the first DebAut field. It sits six slots after
                ' codigoBanco at 61.
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(codigoBancoDebAut, String)
            End If
            If (codigoAgenciaDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(codigoAgenciaDebAut, String)
            End If
            ' digitoAgenciaDebAut at 69 has no counterpart in the first account group. From this
            ' field on, a DebAut slot equals the matching first-group slot plus seven, not six.
            ' For example, numeroContaCorrente is at 63 and numeroContaCorrenteDebAut is at 70.
            If (digitoAgenciaDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(digitoAgenciaDebAut, String)
            End If
            If (numeroContaCorrenteDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(numeroContaCorrenteDebAut, String)
            End If
            If (digitoContaCorrenteDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(digitoContaCorrenteDebAut, String)
            End If
            ' registroCartorio is at 72, with its original pair at 220 and 221.
            If (registroCartorio Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(registroCartorio, String)
            End If
            ' codigoDependente and codigoTitular are the last new values, at 73 and 74.
            ' Original_codigo must follow directly at 75 for the original block's index map to
            ' hold.
            If (codigoDependente Is Nothing) Then
                ' codigoDependente is at 73, and its original pair is at 222 and 223.
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(codigoDependente, String)
            End If
            If (codigoTitular Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(codigoTitular, String)
            End If
            ' Original_codigo is an Integer, so it has no Nothing branch and no flag, and a
            ' Nothing passed from Visual Basic arrives as 0. It is the only original without a
            ' matching new value among the arguments, so this method never writes codigo; it only
            ' passes codigo as an original. Index 75 sits between the 75 new values (0 to 74) and
            ' the 150 flag/value slots (76 to 225), giving 226 slots in all.
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_codigo, Integer)
            ' Index map for the original block. Column k of the 75 string columns (versao is 0,
            ' codigoTitular is 74) puts its flag at 76 + 2k and its value at 77 + 2k. For example,
            ' Original_nome is column 7, so its flag is 90 and its value is 91.
            ' Original_codigoTitular is column 74, which gives 224 and 225. Inserting or removing
            ' a column shifts every later pair, and these indexes must follow the parameter order
            ' of UpdateCommand.
            If (Original_versao Is Nothing) Then
                ' Each original column takes two slots: first a 1/0 flag saying whether the
                ' original was null, then the original value itself. A Nothing original gets flag
                ' 1 with DBNull, and any other original gets flag 0 with its text. An equality
                ' test against NULL is never true in SQL, so a null original needs this separate
                ' flag. Setting 0 with DBNull, or 1 with text, breaks the pairing for that column.
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1, Object)
                ' Flag 1 always goes with DBNull. For versao, flag slot 76 and value slot 77 come
                ' directly after Original_codigo at 75.
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                ' Flag 0 means the text at 77 is compared as a value. An empty Original_versao
                ' takes this branch, so an original that was read as NULL must arrive as Nothing.
                ' As an empty string it is sent as text with flag 0.
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_versao, String)
            End If
            ' Same pattern for column 1: flag at 76 + 2 × 1 = 78 and value at 79.
            If (Original_tipoServico Is Nothing) Then
                ' The flags are CType(1, Object) and CType(0, Object), which are boxed Integers.
                ' The flag slots therefore hold Integer values, never Booleans.
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_tipoServico, String)
            End If
            ' Column 2, Original_tipoOperacao, uses flag 80 and value 81.
            If (Original_tipoOperacao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_tipoOperacao, String)
            End If
            If (Original_tipoIDUB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_tipoIDUB, String)
            End If
            If (Original_codigoIDUB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_codigoIDUB, String)
            End If
            ' Original_codigoEmpresa, column 5, uses 76 + 10 = 86 for its flag and 87 for its
            ' value.
            If (Original_codigoEmpresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_codigoEmpresa, String)
            End If
            If (Original_codigoPlano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_codigoPlano, String)
            End If
            If (Original_nome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_nome, String)
            End If
            ' Original_dataNascimento is column 8, with flag 92 and value 93. The three date
            ' originals fill 92 to 97 in a row.
            If (Original_dataNascimento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_dataNascimento, String)
            End If
            If (Original_dataValidade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_dataValidade, String)
            End If
            If (Original_dataAdmissao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_dataAdmissao, String)
            End If
            ' Original_sexo uses 98/99 and Original_estadoCivil uses 100/101. These two pairs
            ' straddle the move from two-digit to three-digit indexes.
            If (Original_sexo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_sexo, String)
            End If
            If (Original_estadoCivil Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_estadoCivil, String)
            End If
            If (Original_secaoChapa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_secaoChapa, String)
            End If
            If (Original_carteiraProfissional Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_carteiraProfissional, String)
            End If
            If (Original_serie Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_serie, String)
            End If
            ' Original_rg is column 16, so its flag is at 76 + 32 = 108 and its value at 109.
            If (Original_rg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_rg, String)
            End If
            If (Original_cartaoNS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_cartaoNS, String)
            End If
            If (Original_pis Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_pis, String)
            End If
            ' Original_cpf, column 19, is the pair just before 116, where Original_nomeMae starts.
            If (Original_cpf Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_cpf, String)
            End If
            If (Original_nomeMae Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_nomeMae, String)
            End If
            If (Original_coleta Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_coleta, String)
            End If
            If (Original_resgate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_resgate, String)
            End If
            If (Original_remissao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_remissao, String)
            End If
            ' Original_acidenteTrabalho, column 24, is at 124 and 125. This is the last original
            ' before the residential block.
            If (Original_acidenteTrabalho Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_acidenteTrabalho, String)
            End If
            ' The originals of the residential address start here, at column 25: flag 126 and
            ' value 127.
            If (Original_logradouroResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_logradouroResidencial, String)
            End If
            If (Original_numeroResidencial Is Nothing) Then
                ' Original_numeroResidencial is column 26, so its flag is at 76 + 52 = 128 and its
                ' value at 129.
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_numeroResidencial, String)
            End If
            If (Original_complementoResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_complementoResidencial, String)
            End If
            If (Original_bairroResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_bairroResidencial, String)
            End If
            If (Original_cidadeResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_cidadeResidencial, String)
            End If
            If (Original_ufResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_ufResidencial, String)
            End If
            ' Original_cepResidencial, column 31, takes flag 138 and value 139.
            If (Original_cepResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_cepResidencial, String)
            End If
            If (Original_dddResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_dddResidencial, String)
            End If
            If (Original_foneResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_foneResidencial, String)
            End If
            If (Original_ramalResidencial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_ramalResidencial, String)
            End If
            If (Original_faxResidencial Is Nothing) Then
                ' Original_faxResidencial at 146/147 ends the residential originals. The
                ' commercial originals begin at 148, which is 22 slots after 126 because each of
                ' the eleven fields takes two.
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_faxResidencial, String)
            End If
            ' The originals of the commercial address start here, at column 36: flag 148 and value
            ' 149.
            If (Original_logradouroComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_logradouroComercial, String)
            End If
            If (Original_numeroComercial Is Nothing) Then
                ' Original_numeroComercial is column 37, so its pair is 150 and 151. That is 22
                ' slots after Original_numeroResidencial at 128.
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_numeroComercial, String)
            End If
            If (Original_complementoComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_complementoComercial, String)
            End If
            If (Original_bairroComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_bairroComercial, String)
            End If
            If (Original_cidadeComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_cidadeComercial, String)
            End If
            If (Original_ufComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_ufComercial, String)
            End If
            If (Original_cepComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_cepComercial, String)
            End If
            If (Original_dddComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_dddComercial, String)
            End If
            If (Original_foneComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_foneComercial, String)
            End If
            If (Original_ramalComercial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_ramalComercial, String)
            End If
            If (Original_faxComercial Is Nothing) Then
                ' Original_faxComercial sits at 148 + 2 × 10 = 168 and 169, closing the commercial
                ' originals.
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_faxComercial, String)
            End If
            If (Original_novoCodigoIdentificacao Is Nothing) Then
                ' Original_novoCodigoIdentificacao, column 47, maps to 170 and 171. It follows the
                ' same null-flag rule as every other string original, although Original_codigo at
                ' 75 has no flag.
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_novoCodigoIdentificacao, String)
            End If
            If (Original_tipoFuncionario Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_tipoFuncionario, String)
            End If
            If (Original_dataDemissao Is Nothing) Then
                ' Original_dataDemissao uses 174/175. A date original that was reformatted between
                ' reading and updating is sent here in its new form, not as it was stored.
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_dataDemissao, String)
            End If
            If (Original_vigenciaInicial Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_vigenciaInicial, String)
            End If
            If (Original_usoEmpresa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_usoEmpresa, String)
            End If
            If (Original_nomePai Is Nothing) Then
                ' Original_nomePai is column 52, so its pair is 76 + 104 = 180 and 181.
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_nomePai, String)
            End If
            If (Original_escolaridade Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_escolaridade, String)
            End If
            If (Original_raca Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_raca, String)
            End If
            If (Original_codigoDepartamento Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_codigoDepartamento, String)
            End If
            If (Original_codigoSecao Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_codigoSecao, String)
            End If
            If (Original_codigoUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_codigoUP, String)
            End If
            If (Original_siglaOrgaoEmissor Is Nothing) Then
                ' Original_siglaOrgaoEmissor, column 58, uses 192 and 193. Original_ufRG and
                ' Original_dataExpedicaoRG follow at 194 to 197.
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_siglaOrgaoEmissor, String)
            End If
            If (Original_ufRG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_ufRG, String)
            End If
            If (Original_dataExpedicaoRG Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_dataExpedicaoRG, String)
            End If
            ' The originals of the first account group start here, at column 61: flag 198 and
            ' value 199.
            If (Original_codigoBanco Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_codigoBanco, String)
            End If
            If (Original_codigoAgencia Is Nothing) Then
                ' Original_codigoAgencia is column 62, so 76 + 124 = 200 gives the flag and 201
                ' the value.
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_codigoAgencia, String)
            End If
            If (Original_numeroContaCorrente Is Nothing) Then
                ' Columns 63 and 64 of the first account group give the pairs 202/203 and 204/205.
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_numeroContaCorrente, String)
            End If
            If (Original_digitoContaCorrente Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_digitoContaCorrente, String)
            End If
            If (Original_cepAtendimento Is Nothing) Then
                ' Original_cepAtendimento and Original_valorPlano, columns 65 and 66, lie between
                ' the two account groups at 206 to 209.
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_cepAtendimento, String)
            End If
            If (Original_valorPlano Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_valorPlano, String)
            End If
            ' The originals of the DebAut group start here, at column 67: flag 210 and value 211.
            If (Original_codigoBancoDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_codigoBancoDebAut, String)
            End If
            If (Original_codigoAgenciaDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_codigoAgenciaDebAut, String)
            End If
            If (Original_digitoAgenciaDebAut Is Nothing) Then
                ' Original_digitoAgenciaDebAut at 214/215 is the pair with no counterpart among
                ' the first group's originals. Because of it, Original_numeroContaCorrenteDebAut
                ' lands at 216 and not at 214.
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_digitoAgenciaDebAut, String)
            End If
            If (Original_numeroContaCorrenteDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_numeroContaCorrenteDebAut, String)
            End If
            If (Original_digitoContaCorrenteDebAut Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_digitoContaCorrenteDebAut, String)
            End If
            If (Original_registroCartorio Is Nothing) Then
                ' Original_registroCartorio is column 72, so 76 + 144 = 220 gives the flag and 221
                ' the value.
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_registroCartorio, String)
            End If
            If (Original_codigoDependente Is Nothing) Then
                ' Original_codigoDependente, column 73, uses 222 and 223.
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_codigoDependente, String)
            End If
            ' This is the last pair, at 224 and 225. Every call assigns all 226 slots, so no value
            ' left on UpdateCommand by an earlier call survives into this one. A slot added to the
            ' command must also be assigned on every call, or it would carry the previous call's
            ' value.
            If (Original_codigoTitular Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1, Object)
                ' Like every other flag, this one is an Integer boxed from a literal. With 224 and
                ' 225 set, every parameter index from 0 to 225 has been written once on this call.
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_codigoTitular, String)
            End If
            ' The state is captured before any Open so that the Finally block can restore it
            ' afterwards. Reading it after Open would always see an open connection, and the
            ' connection opened here would then never be closed.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enumeration, so Open is tested with And instead of
            ' equality. A state that combines Open with another bit, such as Executing or
            ' Fetching, still counts as open and is not opened a second time. Any state without
            ' the Open bit leads to Open being called.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Open runs before the Try. If it fails, the Finally block does not run and the
                ' exception goes straight to the caller, with nothing to close.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            ' The Try starts only after the connection is open. Its Finally therefore covers just
            ' ExecuteNonQuery and the Return, never the parameter assignments or the Open call.
            Try 
                ' ExecuteNonQuery returns the number of rows the command changed. Every original
                ' column is passed for comparison, so 0 means no row still held all the given
                ' originals. Either the row was changed or deleted since it was read, or the
                ' originals passed in differ from what is stored. Unlike DataAdapter.Update, this
                ' method raises no DBConcurrencyException in that case, so the caller has to test
                ' for 0 itself. Errors from the database propagate unchanged.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                ' The Finally runs before control returns to the caller. The count is already held
                ' in returnValue, so closing the connection does not change the result. The method
                ' passes the count on as it is and does not check whether it is 0, 1 or more.
                Return returnValue
            Finally
                ' Only a connection that was Closed before the call is closed again. A connection
                ' the caller had already opened is left open, so the caller's further work on it
                ' is not cut off. This test runs in Finally against the saved state, so the close
                ' also happens when ExecuteNonQuery throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Close runs after a successful update and after a failed one alike. A
                    ' connection that was Open before the call is still Open after it, so a caller
                    ' that opened it keeps ownership of closing it.
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
