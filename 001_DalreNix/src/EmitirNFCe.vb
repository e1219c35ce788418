' Issues NFC-e consumer notes through ACBr and clears the contingency backlog afterwards. A stored
' sale is read into a dsCupomFiscal by reemitir_cupom_fiscal, flattened into the itens, formas and
' fecha tables by carregar_dsECF, given a number by devolver_atualizar_nf_serie, rendered to ACBr
' INI text by NFCe_gerar_INI and sent online or offline by EmitirNFCe_completo, which leaves its
' results in the shared stNFCe state. When an online send finds SEFAZ unreachable, the number is
' parked in nfce_limbo and the sale is reissued offline under a new number. resolver_contingencia
' later sends the nfce_offline queue first and only then settles limbo rows by voiding them or
' cancelling them by substitution. Failures are shown through erro_comum and reported as False
' rather than thrown.
Imports System.Data.SqlClient
Imports System.IO

Namespace DalreNix
Module EmitirNFCe

    Dim str_Parametro As String = ""
    Dim dsImp As New DataSet
    ''' <summary>
    ''' Runs one emission end to end and returns True only when the note is authorized with CStat
    ''' 100 or produced by an offline path; every other branch returns False, and the Catch returns
    ''' Nothing, which a Boolean result reads as False. reemitir_cupom_fiscal brackets this call
    ''' with ACBr_Inicializar and ACBr_Finalizar. Results for the caller are left in stNFCe:
    ''' nfcenumero, nfceserie and cnpjemissor on the recorded-error, offline and authorized
    ''' outcomes, NomeArq, chDfe and xmlsat on success, and erroemissaoincluirpedido when the number
    ''' was recorded against the pedido.
    ''' </summary>
    Public Function EmitirNFCe_completo(ByVal dsCupom As DataSet) As Boolean
        '     based on 
        '    https://www.projetoacbr.com.br/forum/topic/52596-dllacbrmonitor-enviardfe/page/2/#comments
        '    https://www.projetoacbr.com.br/forum/files/file/836-beta-01-componente-borland-delphi-para-envio-de-xmls-de-dfe-utilizando-o-acbr/
        '    https://www.portalfiscal.inf.br/nfe400-pl009_v4zip

        Dim dsECF As New DataSet

        ' The three tables form the flat layout shared by carregar_dsECF and NFCe_gerar_INI: itens
        ' holds one row per product, formas one row per payment, and fecha a single totals row
        ' always read as Rows(0). EmitirNFCe_TESTE builds the same columns by hand, so a column
        ' added here that NFCe_gerar_INI reads must be added there too.
        criar_tabela("itens", dsECF, True)
        criar_tabela("formas", dsECF, True)
        criar_tabela("fecha", dsECF, True)

        dsECF.Tables("itens").Columns.Add("codigo", GetType(String))
        dsECF.Tables("itens").Columns.Add("codEAN", GetType(String))
        dsECF.Tables("itens").Columns.Add("descricao", GetType(String))
        dsECF.Tables("itens").Columns.Add("qtd", GetType(Integer))
        ' Money columns are Single; carregar_dsECF rounds unit prices to two decimals before
        ' storing them, and the sums built from these columns are rounded again before they are
        ' compared or written.
        dsECF.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("desconto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vltotal", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vltotalbruto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("ncm", GetType(String))
        dsECF.Tables("itens").Columns.Add("unidade", GetType(String))
        dsECF.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        dsECF.Tables("itens").Columns.Add("descontototal", GetType(Single))

        dsECF.Tables("formas").Columns.Add("descricao", GetType(String))
        dsECF.Tables("formas").Columns.Add("valor", GetType(Single))
        dsECF.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        dsECF.Tables("formas").Columns.Add("mensagem", GetType(String))
        dsECF.Tables("formas").Columns.Add("codigoforma", GetType(String))

        dsECF.Tables("fecha").Columns.Add("forma", GetType(String))
        ' fecha keeps desconto, total and valoribpt as text already formatted by
        ' decimal_para_string_nfce; NFCe_gerar_INI passes desconto through
        ' decimal_para_string_nfce a second time when it writes [Total] vDesc.
        dsECF.Tables("fecha").Columns.Add("desconto", GetType(String))
        dsECF.Tables("fecha").Columns.Add("total", GetType(String))
        dsECF.Tables("fecha").Columns.Add("ibpt", GetType(String))
        dsECF.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        ' carregar_dsECF shows its own error, so a False here only stops the run, before any
        ' number has been drawn from nfce_controle.
        If Not carregar_dsECF(dsCupom, dsECF) Then
            Return False
        End If

        Try


            Dim v_auxvalor As Single = 0
            Dim str_Linha As String = ""
            Dim ch_Param_Saida As String = ""

            ' The item count is handed to every ACBr send call below, online and offline.
            Dim wn_quantitens As Integer = dsECF.Tables("itens").Rows.Count
            ' Digits-only CPF or CNPJ of the customer taken from stCupomFiscal, or an empty
            ' string, which makes NFCe_gerar_INI leave out the [Destinatario] section.
            Dim wc_cpfcnpj As String = devolver_cpf_cnpj_cliente()

            ' The pedido code ties this emission to pedido_cabec: devolver_atualizar_nf_serie
            ' looks there for a number left by an earlier failed attempt, and the failure branches
            ' that call incluir_nfce_com_erro_no_pedido record the current number against it.
            Dim wn_codigopedidovenda As Integer = dsCupom.Tables("cupom_cabec").Rows(0).Item("codigopedidovenda")

            Dim tbControleNF As New DataTable

            ' Draws the number and series. For a new number this commits nfce_controle.ultimanota
            ' + 1 at once, so the number is consumed even if the note is never sent; a pedido that
            ' already carries an error number for this CNPJ gets that same number back instead.
            tbControleNF = devolver_atualizar_nf_serie(wn_codigopedidovenda)

            If tbControleNF.Rows(0).Item("vf") = False Then
                erro_comum("Numeração da NFC-e" & vbCrLf &
                           tbControleNF.Rows(0).Item("msg"))
                Return False
            End If

            ' NFCeOffLine and NFCeHomologacao are read from the loja table at numbering time, so
            ' changing them between runs changes which send path and which tpAmb this run uses.
            Dim wn_numero As Integer = tbControleNF.Rows(0).Item("numero")
            Dim wn_serie As Integer = tbControleNF.Rows(0).Item("serie")
            Dim wl_offline As Boolean = tbControleNF.Rows(0).Item("NFCeOffLine")
            Dim wl_homologacao As Boolean = tbControleNF.Rows(0).Item("NFCeHomologacao")

            ' The random cNF goes into the INI and is also an input of the access key rebuilt for
            ' limbo below, so the same value must reach both NFCe_gerar_INI and ACBr_GerarChave.
            Dim wn_numeroaleatorio As Integer = GerarNumeroAleatorio8Digitos()

            Dim v_arquivoini As String = NFCe_gerar_INI(wn_numeroaleatorio,
                                                        dsECF,
                                                        wc_cpfcnpj, wn_numero, wn_serie, wl_offline, wl_homologacao)

            ' NFCe_gerar_INI returns the literal "ERRO" after showing its own message; any other
            ' text is taken as the INI to send.
            If v_arquivoini = "ERRO" Then
                Return False
            End If

            ' Cleared before the optional review so that only a confirmation given in this run's
            ' dialog lets the INI through.
            stNFCe.NFCeVelmerexConfirma = False
            stNFCe.NFCeVelmerexINI = v_arquivoini

            ' With velmerex on, the INI is shown for review, and the possibly edited text in
            ' NFCeVelmerexINI is what gets sent. Cancelling records the number against the pedido
            ' and stops.
            If stNFCe.NFCeVelmerex = True Then

                frmNFCeVelmerexINI.ShowDialog()
                If stNFCe.NFCeVelmerexConfirma = False Then
                    incluir_nfce_com_erro_no_pedido(dsCupom.Tables("cupom_cabec").Rows(0).Item("codigopedidovenda"), wn_numero, wn_serie, stNFCe.cnpj)
                    Return False
                End If
                v_arquivoini = stNFCe.NFCeVelmerexINI
            End If

            Dim tbRet As New DataTable

            ' Offline configuration skips SEFAZ entirely: the note is produced by
            ' ACBr_EmitirNFCeOffLine, printed from its XML text and queued in nfce_offline, from
            ' which enviar_nfce_offline sends it later.
            If wl_offline = True Then
                tbRet = ACBr_Funcoes.ACBr_EmitirNFCeOffLine(v_arquivoini, "ini", wn_quantitens)
                ' processado False means the offline note could not be produced; the number is
                ' recorded against the pedido so the next attempt reuses it, and XMotivo carries
                ' the reason shown to the user.
                If tbRet.Rows(0).Item("processado") = False Then
                    incluir_nfce_com_erro_no_pedido(dsCupom.Tables("cupom_cabec").Rows(0).Item("codigopedidovenda"), wn_numero, wn_serie, stNFCe.cnpj)
                    erro_comum(tbRet.Rows(0).Item("XMotivo"))
                    stNFCe.erroemissaoincluirpedido = True
                    stNFCe.nfcenumero = wn_numero
                    stNFCe.nfceserie = wn_serie
                    stNFCe.cnpjemissor = stNFCe.cnpj
                    Return False
                End If
                ' The offline path has no file name, so printing receives the XML text, taken from
                ' the XMotivo column on success, in place of a path.
                stNFCe.NomeArq = ""
                stNFCe.nfcenumero = wn_numero
                stNFCe.nfceserie = wn_serie
                stNFCe.cnpjemissor = stNFCe.cnpj
                stNFCe.xmlsat = tbRet.Rows(0).Item("XMotivo")
                Call RotinasNFCe.imprimir_nfce_Windows("", stNFCe.xmlsat, wl_offline)
                ' The note is stored in nfce_offline with its XML; enviar_nfce_offline later reads
                ' the xmlnfe, nfcenumero, nfceserie, cnpjemissor and chaveacesso columns of that
                ' table.
                incluir_nfce_offline(wn_numero, wn_serie, stNFCe.cnpj, stNFCe.chDfe, stNFCe.xmlsat)
                Return True

            End If

            ' The waiting window covers only the blocking online send; fechar_aguardando runs
            ' right after the call, before any result is inspected.
            exibir_aguardando_sefaz()

            tbRet = ACBr_Funcoes.ACBr_EmitirNFCe(v_arquivoini, wn_numero, wn_quantitens)
            fechar_aguardando()

            ' processado False splits two ways: offline True means SEFAZ could not be reached and
            ' starts contingency inside this block, while any other unprocessed result falls
            ' through to the plain failure handling after it.
            If tbRet.Rows(0).Item("processado") = False Then
                If tbRet.Rows(0).Item("offline") = True Then
                    Dim wc_chaveacesso As String
                    ' Switches to contingency with NFCe_ViradaOnOff before the current number is
                    ' parked in limbo.
                    NFCe_ViradaOnOff("off")
                    ' Only the date in dd/MM/yyyy is handed to the key generator; the time of the
                    ' attempt is not part of it.
                    Dim wc_datahora As String = Date.Now.ToString("dd/MM/yyyy")
                    ' Rebuilds the access key the online attempt carried, from the same UF, random
                    ' cNF, series, number, date and CNPJ, so resolver_nfce_limbo can later consult
                    ' SEFAZ for it even though no reply came back.
                    wc_chaveacesso = ACBr_Funcoes.ACBr_GerarChave(stNFCe.ibgeUF, wn_numeroaleatorio, 65, wn_serie, wn_numero, 1, wc_datahora, stNFCe.cnpj, True)
                    ' The number goes to nfce_limbo with tipo "X": resolver_nfce_limbo later
                    ' consults that key and voids the number when SEFAZ answers 217, or cancels it
                    ' by substitution when it answers 100.
                    incluir_nfce_limbo(Today, stNFCe.cnpj, wn_numero, wn_serie, "X", wc_chaveacesso)
                    Dim wc_chavelimbo As String = wc_chaveacesso
                    ' Draws the number for the offline reissue while the first number stays parked
                    ' in limbo.
                    tbControleNF = devolver_atualizar_nf_serie(wn_codigopedidovenda)

                    If tbControleNF.Rows(0).Item("vf") = False Then
                        erro_comum("Numeração da NFC-e" & vbCrLf &
                                   tbControleNF.Rows(0).Item("msg"))
                        Return False
                    End If

                    wn_numero = tbControleNF.Rows(0).Item("numero")
                    wn_serie = tbControleNF.Rows(0).Item("serie")
                    wl_offline = tbControleNF.Rows(0).Item("NFCeOffLine")
                    wl_homologacao = tbControleNF.Rows(0).Item("NFCeHomologacao")

                    Dim wn_numeroaleatorio2 As Integer = GerarNumeroAleatorio8Digitos()
                    ' The INI is rebuilt with a fresh cNF and with wl_offline reread from loja
                    ' just above, so tpEmis, dhCont and xJust follow the loja flag as read at this
                    ' moment.
                    Dim v_arquivoini2 As String = NFCe_gerar_INI(wn_numeroaleatorio2, dsECF, wc_cpfcnpj, wn_numero, wn_serie, wl_offline, wl_homologacao)

                    If v_arquivoini2 = "ERRO" Then
                        Return False
                    End If

                    ' Unlike the first attempt, the reissued INI is sent without going through the
                    ' NFCeVelmerex review.
                    tbRet = ACBr_EmitirNFCeOffLine(v_arquivoini2, "ini", wn_quantitens)
                    If tbRet.Rows(0).Item("processado") = False Then
                        incluir_nfce_com_erro_no_pedido(dsCupom.Tables("cupom_cabec").Rows(0).Item("codigopedidovenda"), wn_numero, wn_serie, stNFCe.cnpj)
                        erro_comum(tbRet.Rows(0).Item("XMotivo"))
                        stNFCe.erroemissaoincluirpedido = True
                        stNFCe.nfcenumero = wn_numero
                        stNFCe.nfceserie = wn_serie
                        stNFCe.cnpjemissor = stNFCe.cnpj
                        Return False
                    End If
                    stNFCe.NomeArq = ""
                    stNFCe.nfcenumero = wn_numero
                    stNFCe.nfceserie = wn_serie
                    stNFCe.cnpjemissor = stNFCe.cnpj
                    stNFCe.xmlsat = tbRet.Rows(0).Item("XMotivo")
                    Call RotinasNFCe.imprimir_nfce_Windows("", stNFCe.xmlsat, wl_offline)
                    ' The extra wc_chavelimbo argument hands the key parked in limbo along with
                    ' the offline note.
                    incluir_nfce_offline(wn_numero, wn_serie, stNFCe.cnpj, stNFCe.chDfe, stNFCe.xmlsat, wc_chavelimbo)
                    Return True

                End If

                ' Any unprocessed result that is not an offline reply ends here: the number is
                ' recorded against the pedido, the reason is shown, and numbering is left in
                ' stNFCe for the caller.
                incluir_nfce_com_erro_no_pedido(dsCupom.Tables("cupom_cabec").Rows(0).Item("codigopedidovenda"), wn_numero, wn_serie, stNFCe.cnpj)
                erro_comum(tbRet.Rows(0).Item("XMotivo"))
                stNFCe.erroemissaoincluirpedido = True
                stNFCe.nfcenumero = wn_numero
                stNFCe.nfceserie = wn_serie
                stNFCe.cnpjemissor = stNFCe.cnpj
                Return False
            End If

            ' CStat is read only once processado is True. Codes 539 and 206 show the reason with a
            ' retry hint and return without recording the number on the pedido, so a retry goes
            ' through devolver_atualizar_nf_serie again.
            Select Case tbRet.Rows(0).Item("CStat")
                Case 539

                    erro_comum(tbRet.Rows(0).Item("XMotivo") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Tente emitir novamente.")
                    Return False
                Case 206
                    erro_comum(tbRet.Rows(0).Item("XMotivo") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Tente emitir novamente.")
                    Return False
                Case 100
                    ' CStat 100 is the authorized case: NomeArq is the file path used for printing
                    ' and as the XML fallback below, and chDfe is the note's access key.
                    stNFCe.NomeArq = tbRet.Rows(0).Item("NomeArq")
                    stNFCe.chDfe = tbRet.Rows(0).Item("chDfe")
                    stNFCe.nfcenumero = wn_numero
                    stNFCe.nfceserie = wn_serie
                    stNFCe.cnpjemissor = stNFCe.cnpj

                    imprimir_nfce_Windows(stNFCe.NomeArq, "", wl_offline)

                    ' ACBr can hand back the XML directly; when its xmlsat column is "XERRO" or
                    ' empty the XML is read from NomeArq instead, and a missing file leaves xmlsat
                    ' empty after an error message.
                    If tbRet.Rows(0).Item("xmlsat") = "XERRO" Or tbRet.Rows(0).Item("xmlsat") = "" Then
                        stNFCe.xmlsat = extrair_xml_para_string(stNFCe.NomeArq)
                    Else
                        stNFCe.xmlsat = tbRet.Rows(0).Item("xmlsat")
                    End If

                    Return True

                Case Else
                    ' Processed but with any other code: handled like an unprocessed failure, so
                    ' the number is recorded on the pedido and reused on the next attempt.
                    incluir_nfce_com_erro_no_pedido(dsCupom.Tables("cupom_cabec").Rows(0).Item("codigopedidovenda"), wn_numero, wn_serie, stNFCe.cnpj)
                    erro_comum(tbRet.Rows(0).Item("XMotivo"))
                    stNFCe.erroemissaoincluirpedido = True
                    stNFCe.nfcenumero = wn_numero
                    stNFCe.nfceserie = wn_serie
                    stNFCe.cnpjemissor = stNFCe.cnpj
                    Return False

            End Select

        Catch ex As Exception

            ' Return Nothing from a Boolean function yields False, so callers see an exception the
            ' same way as any other failure.
            erro_comum(Err.Description)
            Return (Nothing)


        End Try


    End Function

    ''' <summary>
    ''' Strips the mask from the customer document. With pessoa = 1 it expects the 14-character CPF
    ''' mask: "111.222.333-44" takes positions 1-3, 5-7, 9-11 and 13-14 to give "11122233344".
    ''' Otherwise it expects the 18-character CNPJ mask: "11.222.333/4444-55" gives
    ''' "11222333444455". Any other length, or an empty value, returns an empty string, and the note
    ''' then has no customer.
    ''' </summary>
    Public Function devolver_cpf_cnpj_cliente() As String
        devolver_cpf_cnpj_cliente = ""
        If Not IsDBNull(stCupomFiscal.cpf) Then
            If Not stCupomFiscal.cpf = "" Then
                If stCupomFiscal.pessoa = 1 Then
                    If Len(stCupomFiscal.cpf) = 14 Then
                        devolver_cpf_cnpj_cliente = Mid(stCupomFiscal.cpf, 1, 3) & Mid(stCupomFiscal.cpf, 5, 3) & Mid(stCupomFiscal.cpf, 9, 3) & Mid(stCupomFiscal.cpf, 13, 2)
                    End If
                Else

                    If Len(stCupomFiscal.cpf) = 18 Then
                        devolver_cpf_cnpj_cliente = Mid(stCupomFiscal.cpf, 1, 2) & Mid(stCupomFiscal.cpf, 4, 3) & Mid(stCupomFiscal.cpf, 8, 3) & Mid(stCupomFiscal.cpf, 12, 4) & Mid(stCupomFiscal.cpf, 17, 2)
                    End If

                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Allocates the NFC-e number for a pedido and reports it in a one-row table with numero,
    ''' serie, vf, msg and the two loja flags; vf becomes True only after a number is chosen, and
    ''' msg says why when it stays False. Example: with ultimanota 41 the row reads numero 42 and
    ''' nfce_controle is updated to 42 before returning. A pedido whose pedido_cabec row holds
    ''' nfce_numeroerro, nfce_serieerro and nfce_emissorerro for the current CNPJ gets that number
    ''' and series back instead, leaving nfce_controle unchanged.
    ''' </summary>
    Public Function devolver_atualizar_nf_serie(ByVal wn_codigopedidovenda As Integer) As DataTable


        Dim tbRet As New DataTable
        tbRet.Columns.Add("numero", GetType(Integer))
        tbRet.Columns.Add("serie", GetType(Integer))
        tbRet.Columns.Add("vf", GetType(Boolean))
        tbRet.Columns.Add("msg", GetType(String))
        tbRet.Columns.Add("NFCeOffLine", GetType(Boolean))
        tbRet.Columns.Add("NFCeHomologacao", GetType(Boolean))

        ' The row is filled with neutral values first so callers can read Rows(0) even when
        ' numbering fails.
        tbRet.Rows.Add()
        tbRet.Rows(0).Item("numero") = 0
        tbRet.Rows(0).Item("serie") = 0
        tbRet.Rows(0).Item("vf") = False
        tbRet.Rows(0).Item("msg") = ""
        tbRet.Rows(0).Item("NFCeOffLine") = False
        tbRet.Rows(0).Item("NFCeHomologacao") = False

        Dim tbNFCe_controle As New DataTable
        Dim tbpedido_cabec As New DataTable
        Dim wn_ultimanota As Integer = 0
        Dim wn_serie As Integer = 0
        Dim wl_emitirnota As Boolean = True
        Dim wl_vf As Boolean = True

        Dim da As SqlDataAdapter

        'Valores da tabela nfce_controle
        Dim cmNFCe_Controle As New SqlCommand
        cmNFCe_Controle.Connection = cnLoja
        ' nfce_controle is matched on cnpjesquema, the emitter CNPJ in stNFCe; only the first
        ' matching row supplies the number, the series and the update key.
        cmNFCe_Controle.CommandText = "select * from nfce_controle where cnpjesquema=@pcnpjesquema"
        cmNFCe_Controle.Parameters.Add("pcnpjesquema", SqlDbType.VarChar)
        cmNFCe_Controle.Parameters("pcnpjesquema").Value = stNFCe.cnpj

        Dim cmPedido_Cabec As New SqlCommand
        cmPedido_Cabec.Connection = cnLoja
        cmPedido_Cabec.CommandText = "select nfce_numeroerro,nfce_serieerro,nfce_emissorerro from pedido_cabec where codigo=@pcodigo"
        cmPedido_Cabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmPedido_Cabec.Parameters("pcodigo").Value = wn_codigopedidovenda

        Dim cmNFCe_Controle_Atualizar As New SqlCommand
        With cmNFCe_Controle_Atualizar
            .Connection = cnLoja
            ' The update is keyed by the control row's codigo, not by CNPJ.
            .CommandText = "update nfce_controle set ultimanota=@pultimanota where codigo=@pcodigo"
            .Parameters.Add("pultimanota", SqlDbType.Int)
            .Parameters.Add("pcodigo", SqlDbType.Int)
        End With

        Dim cmNFCe_OffLine As New SqlCommand
        cmNFCe_OffLine.Connection = cnLoja
        ' ExecuteScalar returns the first column of the first row, so a single loja row decides
        ' each flag.
        cmNFCe_OffLine.CommandText = "select NFCeOffLine from loja"
        Dim wl_nfceoffline As Boolean = False

        Dim cmNFCe_Homologacao As New SqlCommand
        cmNFCe_Homologacao.Connection = cnLoja
        cmNFCe_Homologacao.CommandText = "select NFCeHomologacao from loja"
        Dim wl_nfcehomologacao As Boolean = False

        Try

            ' All commands share cnLoja, opened once here and closed at the end or in the Catch.
            ' The two ExecuteScalar calls and the update need it open; the Fill calls would open a
            ' closed connection themselves.
            abrir_cnSQL(cnLoja)

            da = New SqlDataAdapter(cmNFCe_Controle)
            da.Fill(tbNFCe_controle)

            da = New SqlDataAdapter(cmPedido_Cabec)
            da.Fill(tbpedido_cabec)

            wl_vf = True
            wl_emitirnota = True

            ' Without a control row for this CNPJ no number can be drawn; vf stays False and every
            ' later step is skipped.
            If tbNFCe_controle.Rows.Count = 0 Then
                tbRet.Rows(0).Item("msg") = "Numeração de NFC-e do CNPJ não encontrada."
                wl_vf = False
            End If

            If wl_vf Then

                If tbpedido_cabec.Rows.Count <> 0 Then
                    Dim drP As DataRow
                    drP = tbpedido_cabec.Rows(0)
                    ' Reuse needs all three error columns; if any of them is DBNull the pedido is
                    ' treated as new and a fresh number is drawn.
                    If Not IsDBNull(drP("nfce_emissorerro")) And Not IsDBNull(drP("nfce_numeroerro")) And Not IsDBNull(drP("nfce_serieerro")) Then
                        'reemissão do mesmo pedido com erro, testar se o CNPJ é o mesmo
                        If Not drP("nfce_emissorerro") = stNFCe.cnpj Then
                            tbRet.Rows(0).Item("msg") = "Reemissão de Pedido com erro em CNPJ diferente do original."
                            wl_vf = False
                        Else
                            wl_emitirnota = False
                            wn_ultimanota = drP("nfce_numeroerro")
                            wn_serie = drP("nfce_serieerro")
                        End If
                    End If
                    drP = Nothing
                End If
            End If


            If wl_vf Then
                ' The flags are read only when a number can be issued; a DBNull in either loja
                ' column fails the Boolean conversion and lands in the Catch with vf still False.
                wl_nfceoffline = cmNFCe_OffLine.ExecuteScalar
                wl_nfcehomologacao = cmNFCe_Homologacao.ExecuteScalar
            End If


            If wl_vf Then

                If wl_emitirnota Then

                    'Incrementando o número da nota encontrada. Esse incremento pode gerar gap se reemitir uma nota de erro que foi recusada
                    wn_ultimanota = tbNFCe_controle.Rows(0).Item("ultimanota") + 1

                    cmNFCe_Controle_Atualizar.Parameters("pultimanota").Value = wn_ultimanota
                    cmNFCe_Controle_Atualizar.Parameters("pcodigo").Value = tbNFCe_controle.Rows(0).Item("codigo")
                    ' The new ultimanota is written before the note exists, so a later failure or
                    ' a cancelled review still leaves the number consumed, and later calls draw
                    ' the next one.
                    cmNFCe_Controle_Atualizar.ExecuteNonQuery()

                    tbRet.Rows(0).Item("numero") = wn_ultimanota
                    tbRet.Rows(0).Item("serie") = tbNFCe_controle.Rows(0).Item("serie")
                    tbRet.Rows(0).Item("vf") = True
                    tbRet.Rows(0).Item("NFCeOffLine") = wl_nfceoffline
                    tbRet.Rows(0).Item("NFCeHomologacao") = wl_nfcehomologacao

                    'Reemissao
                Else
                    ' A reissue keeps the recorded number and series and leaves nfce_controle
                    ' untouched.
                    tbRet.Rows(0).Item("numero") = wn_ultimanota
                    tbRet.Rows(0).Item("serie") = wn_serie
                    tbRet.Rows(0).Item("vf") = True
                    tbRet.Rows(0).Item("NFCeOffLine") = wl_nfceoffline
                    tbRet.Rows(0).Item("NFCeHomologacao") = wl_nfcehomologacao
                End If

            End If

            fechar_cn(cnLoja)

        Catch ex As Exception
            fechar_cn(cnLoja)
            ' The exception text becomes msg; vf is still False on every step that can throw
            ' before a number is set, so callers show it under the numbering heading.
            tbRet.Rows(0).Item("msg") = Err.Description
        End Try


        Return tbRet

    End Function

    ''' <summary>
    ''' Re-emits a stored sale: reads venda_cabec, its items and its payments through cnLoja plus
    ''' the category NCM defaults through cnLog, rebuilds the dsCupomFiscal tables that
    ''' EmitirNFCe_completo expects, and wraps that call in ACBr_Inicializar and ACBr_Finalizar.
    ''' Returns True only when EmitirNFCe_completo does; read or build errors are shown with a FILL
    ''' or POPULAR prefix and return False.
    ''' </summary>
    Function reemitir_cupom_fiscal(ByVal wn_codvenda As Integer) As Boolean
        Dim dsCupom As New dsCupomFiscal
        Dim da As SqlDataAdapter
        Dim tbvenda_cabec As New DataTable
        Dim tbvenda_item As New DataTable
        Dim tbvenda_formas As New DataTable
        Dim tbCategoria As New DataTable

        Dim seleciona_venda_cabec As New SqlCommand
        With seleciona_venda_cabec
            .Connection = cnLoja
            ' Only the first venda_cabec row is used; if the sale is missing, the Rows(0) access
            ' in the build step throws and is reported as POPULAR TABELAS.
            .CommandText = "select * from venda_cabec where codigo=@pcodigo"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters("pcodigo").Value = wn_codvenda
        End With


        Dim seleciona_venda_item As New SqlCommand
        With seleciona_venda_item
            .Connection = cnLoja
            ' Items come with their product, model, colour, size, unit, brand and category data,
            ' ordered by venda_item.codigo so item numbers in the note follow entry order. isnull
            ' turns a missing codEAN into an empty string, and the inner joins drop any item
            ' lacking one of the joined rows.
            .CommandText = "select modelo.descricao as modelo_descricao,modelo_cor.cor_aux,tamanho.descricao as tamanho_descricao,produto.codbarras,isnull(produto.codEAN,'') as codEAN,venda_item.qtde," &
                           "venda_item.precoliquido,venda_item.precopadrao,venda_item.desconto_v,venda_item.precototal,venda_item.operacao,modelo.tributos_aproximados,modelo.ifederal,modelo.iestadual,modelo.ncm,modelo.cod_categoria," &
                           "unidade.descricao as unidade_descricao,marca.descricao as marca_descricao,categoria.descricao as categoria_descricao,modelo.cod_regimeentrada " &
                           "from venda_item inner join produto on venda_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                           "inner join modelo on modelo_cor.cod_modelo=modelo.codigo " &
                           "inner join tamanho on produto.cod_tamanho=tamanho.codigo " &
                           "inner join unidade on modelo.cod_unidade=unidade.codigo " &
                           "inner join marca on modelo.cod_marca=marca.codigo " &
                           "inner join categoria on modelo.cod_categoria=categoria.codigo " &
                           "where venda_item.cod_venda=@pcod_venda order by venda_item.codigo"
            .Parameters.Add("pcod_venda", SqlDbType.Int)
            .Parameters("pcod_venda").Value = wn_codvenda
        End With

        Dim seleciona_venda_formas As New SqlCommand
        With seleciona_venda_formas
            .Connection = cnLoja
            ' The join supplies the cod_grupo, descricao_cupom, valor and parcelas columns used to
            ' build cupom_formas below.
            .CommandText = "select * from venda_financeiro inner join venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo where cod_venda=@pcod_venda"
            .Parameters.Add("pcod_venda", SqlDbType.Int)
            .Parameters("pcod_venda").Value = wn_codvenda
        End With

        Dim seleciona_Categoria As New SqlCommand
        With seleciona_Categoria
            ' Category NCM defaults are read through cnLog, not cnLoja, and consulted by
            ' NCM_Categoria only when a model has no NCM of its own.
            .Connection = cnLog
            .CommandText = "select codigo,ncmpadrao from categoria"
        End With

        ' SqlDataAdapter.Fill opens a closed connection itself and closes it again, so these reads
        ' need no explicit open.
        Try
            da = New SqlDataAdapter(seleciona_venda_cabec)
            da.Fill(tbvenda_cabec)

            da = New SqlDataAdapter(seleciona_venda_item)
            da.Fill(tbvenda_item)

            da = New SqlDataAdapter(seleciona_venda_formas)
            da.Fill(tbvenda_formas)

            da = New SqlDataAdapter(seleciona_Categoria)
            da.Fill(tbCategoria)

        Catch ex As Exception
            erro_comum("FILL TABELAS - " & Err.Description)
            Return False
        End Try

        Try
            ' dsCupom is a fresh typed dataset, so row 0 of cupom_cabec is the only header row;
            ' the pedido code stored here is what EmitirNFCe_completo uses for numbering.
            dsCupom.Tables("cupom_cabec").Rows.Add()
            With dsCupom.Tables("cupom_cabec").Rows(0)
                If IsDBNull(tbvenda_cabec.Rows(0).Item("cliente")) Then
                    .Item("nome") = ""
                Else
                    .Item("nome") = acentos(tbvenda_cabec.Rows(0).Item("cliente"), True)
                End If
                .Item("codigopedidovenda") = tbvenda_cabec.Rows(0).Item("cod_pedido")
            End With

            Dim v_auxDescricao As String = ""
            Dim v_auxdesconto As Single = 0
            Dim v_auxcpf As String = ""

            Dim dr As DataRow
            For i = 0 To tbvenda_item.Rows.Count - 1
                dr = tbvenda_item.Rows(i)

                ' Only operacao "S" rows become cupom items. Any other row adds its precototal
                ' with the sign flipped to v_auxdesconto: a returned item with precototal -50 adds
                ' 50, later sent as a "TROCA" payment.
                If dr.Item("operacao") = "S" Then

                    ' OrdemImpressaoCupom 1 builds model (17 chars), colour (5) and size (5) and
                    ' caps the result at 29; any other value builds brand, category and model at
                    ' 20 chars each without a cap here, though carregar_dsECF later cuts every
                    ' description to 29.
                    If stLoja.OrdemImpressaoCupom = 1 Then

                        v_auxDescricao = Trim(Mid(dr.Item("modelo_descricao"), 1, 17)) & " " &
                                Trim(Mid(dr.Item("cor_aux"), 1, 5)) & " " &
                                Trim(Mid(dr.Item("tamanho_descricao"), 1, 5))

                        v_auxDescricao = Trim(v_auxDescricao)
                        v_auxDescricao = Mid(v_auxDescricao, 1, 29)
                        v_auxDescricao = acentos(v_auxDescricao, True)
                    Else

                        v_auxDescricao = Trim(Mid(dr.Item("marca_descricao"), 1, 20)) & " " &
                                        Trim(Mid(dr.Item("categoria_descricao"), 1, 20)) & " " &
                                        Trim(Mid(dr.Item("modelo_descricao"), 1, 20))

                        v_auxDescricao = Trim(v_auxDescricao)
                        v_auxDescricao = acentos(v_auxDescricao, True)

                    End If

                    dsCupom.Tables("cupom_item").Rows.Add()
                    Dim n As Integer = dsCupom.Tables("cupom_item").Rows.Count - 1
                    dsCupom.Tables("cupom_item").Rows(n).Item("codigo") = dr.Item("codbarras")
                    dsCupom.Tables("cupom_item").Rows(n).Item("codEAN") = dr.Item("codEAN")
                    dsCupom.Tables("cupom_item").Rows(n).Item("descricao") = v_auxDescricao
                    dsCupom.Tables("cupom_item").Rows(n).Item("qtd") = dr.Item("qtde")
                    dsCupom.Tables("cupom_item").Rows(n).Item("preco") = dr.Item("precoliquido")
                    dsCupom.Tables("cupom_item").Rows(n).Item("precobruto") = dr.Item("precopadrao")
                    dsCupom.Tables("cupom_item").Rows(n).Item("desconto_v") = dr.Item("desconto_v")
                    dsCupom.Tables("cupom_item").Rows(n).Item("tributos_aproximados") = dr.Item("tributos_aproximados")
                    dsCupom.Tables("cupom_item").Rows(n).Item("ifederal") = dr.Item("ifederal")
                    dsCupom.Tables("cupom_item").Rows(n).Item("iestadual") = dr.Item("iestadual")

                    ' The model's own NCM wins when present and not blank; otherwise the category
                    ' default from NCM_Categoria is used.
                    If IsDBNull(dr.Item("ncm")) Then

                        dsCupom.Tables("cupom_item").Rows(n).Item("ncm") = NCM_Categoria(tbCategoria, dr.Item("cod_categoria"))

                    Else

                        If Trim(dr.Item("ncm")) = "" Then

                            dsCupom.Tables("cupom_item").Rows(n).Item("ncm") = NCM_Categoria(tbCategoria, dr.Item("cod_categoria"))

                        Else
                            dsCupom.Tables("cupom_item").Rows(n).Item("ncm") = dr.Item("ncm")
                        End If

                    End If


                    dsCupom.Tables("cupom_item").Rows(n).Item("unidade") = acentos(dr.Item("unidade_descricao"), True)
                    dsCupom.Tables("cupom_item").Rows(n).Item("cod_regimeentrada") = dr.Item("cod_regimeentrada")

                Else
                    v_auxdesconto += dr.Item("precototal") * (-1)
                End If

                dr = Nothing

            Next

            'ind_grupo = 1
            Dim dinheiro As Integer = -1
            ' Looks for the first payment with cod_grupo 1. That row goes first in cupom_formas
            ' because carregar_dsECF pushes any rounding difference onto row 0 and names the
            ' closing form after it.
            For i = 0 To tbvenda_formas.Rows.Count - 1
                dr = tbvenda_formas.Rows(i)
                If dr.Item("cod_grupo") = 1 Then
                    dinheiro = i
                    'primeira linha no cupom
                    Exit For
                End If
                dr = Nothing
            Next


            'codigo_forma
            If Not dinheiro = -1 Then
                ' The cash row is always labelled "Dinheiro" whatever its descricao_cupom and sent
                ' as a single parcel; its upper-cased name maps to payment code 01 in
                ' carregar_dsECF.
                dsCupom.Tables("cupom_formas").Rows.Add()
                dsCupom.Tables("cupom_formas").Rows(0).Item("descricao") = "Dinheiro"
                dsCupom.Tables("cupom_formas").Rows(0).Item("valor") = tbvenda_formas.Rows(dinheiro).Item("valor")
                dsCupom.Tables("cupom_formas").Rows(0).Item("parcelas") = 1
            End If

            ' Every other payment keeps its own descricao_cupom and parcelas, in query order; only
            ' the first cod_grupo 1 row was moved, so any further one is listed here under its own
            ' description.
            For i = 0 To tbvenda_formas.Rows.Count - 1
                If Not i = dinheiro Then
                    dr = tbvenda_formas.Rows(i)
                    dsCupom.Tables("cupom_formas").Rows.Add()
                    dsCupom.Tables("cupom_formas").Rows(dsCupom.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = dr.Item("descricao_cupom")
                    dsCupom.Tables("cupom_formas").Rows(dsCupom.Tables("cupom_formas").Rows.Count - 1).Item("valor") = dr.Item("valor")
                    dsCupom.Tables("cupom_formas").Rows(dsCupom.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = dr.Item("parcelas")
                    dr = Nothing
                End If
            Next


            ' The exchange credit is appended last as "TROCA"; no case in carregar_dsECF matches
            ' that name, so it is coded 99 and written with xPag OUTROS.
            If Not v_auxdesconto = 0 Then
                dsCupom.Tables("cupom_formas").Rows.Add()
                dsCupom.Tables("cupom_formas").Rows(dsCupom.Tables("cupom_formas").Rows.Count - 1).Item("descricao") = "TROCA"
                dsCupom.Tables("cupom_formas").Rows(dsCupom.Tables("cupom_formas").Rows.Count - 1).Item("valor") = v_auxdesconto
                dsCupom.Tables("cupom_formas").Rows(dsCupom.Tables("cupom_formas").Rows.Count - 1).Item("parcelas") = 1
            End If


        Catch ex As Exception
            erro_comum("POPULAR TABELAS - " & Err.Description)
            Return False
        End Try

        Dim wl_emitido As Boolean = True

        ' ACBr is started in online mode for this emission only; if it cannot start, nothing is
        ' sent and no number is drawn.
        If Not ACBr_Funcoes.ACBr_Inicializar("on", stNFCe.arquivoINI, True) Then
            Return False
        End If

        wl_emitido = EmitirNFCe_completo(dsCupom)

        ' Finalize runs whatever EmitirNFCe_completo returned, including the Nothing from its
        ' Catch.
        Call ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)

        If Not wl_emitido Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Finds the category's ncmpadrao by linear search, stopping at the first matching codigo.
    ''' Falls back to the fixed code in wc_ncm when the category is not in the table, its ncmpadrao
    ''' is DBNull or blank, or a row access throws.
    ''' </summary>
    Function NCM_Categoria(ByVal tbCategoria As DataTable, ByVal wn_codcategoria As Integer) As String
        Dim wc_ncm As String = "64039990"
        Try

            Dim dr As DataRow
            For i = 0 To tbCategoria.Rows.Count - 1
                dr = tbCategoria.Rows(i)
                If dr.Item("codigo") = wn_codcategoria Then
                    If Not IsDBNull(dr.Item("ncmpadrao")) Then
                        If Trim(dr.Item("ncmpadrao")) <> "" Then
                            wc_ncm = Trim(dr.Item("ncmpadrao"))
                        End If
                    End If
                    Exit For
                End If
                dr = Nothing
            Next

        Catch ex As Exception
            wc_ncm = "64039990"
        End Try
        Return wc_ncm
    End Function

    ''' <summary>
    ''' Returns the whole text of the file, or an empty string when it is missing or unreadable;
    ''' both failures are also shown through erro_comum.
    ''' </summary>
    Function extrair_xml_para_string(ByVal wc_caminhocompleto As String) As String

        Dim wcTextoArquivo As String = ""
        Try
            If System.IO.File.Exists(wc_caminhocompleto) Then
                wcTextoArquivo = System.IO.File.ReadAllText(wc_caminhocompleto)
            Else
                erro_comum("Não foi possível extrair o arquivo XML. Arquivo não existe. Informe o suporte LordaNor.")
            End If

            Return wcTextoArquivo
        Catch ex As Exception
            erro_comum("Não foi possível extrair o arquivo XML. Informe o suporte LordaNor. " & Err.Description)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Fills itens, formas and fecha from the dsCupomFiscal tables. Per item it picks the
    ''' promotional or the standard price layout and accumulates tax estimates; per payment it
    ''' assigns the tPag code; it then reconciles the payment total with the item total and writes
    ''' the single fecha row. Returns False after showing the error when anything throws, including
    ''' a needed payment adjustment while formas is empty.
    ''' </summary>
    Public Function carregar_dsECF(ByVal dsCupom As DataSet, ByVal dsECF As DataSet) As Boolean

        Try

            Dim v_AuxVrTotal As Single = 0
            Dim v_AuxDesconto As Single = 0
            Dim v_auxPercentualDesconto As Single = 0
            Dim v_auxvalorIbpt As Single = 0
            Dim v_auxIfederallocal As Single = 0
            Dim v_auxIEstadual As Single = 0
            Dim v_auxImpostosEmpresa As Single = 0
            Dim v_TotalAuxiliar As Single = 0
            Dim v_alteracao As Single = 0
            Dim wc_v_alteracao As Single = 0
            Dim ch_auxImposto As String = ""
            Dim ch_auxdesc As String = ""
            Dim ch_auxtotal As String = ""
            Dim str_formafecha As String = ""
            Dim str_auxforma As String = ""
            Dim v_desc_v As Single = 0
            Dim wc_auxdesc As Single = 0


            For i As Integer = 0 To dsCupom.Tables("cupom_item").Rows.Count - 1

                With dsCupom.Tables("cupom_item").Rows(i)

                    dsECF.Tables("itens").Rows.Add()
                    ' itens rows are addressed by i because exactly one is added per cupom_item
                    ' row, in the same order.
                    dsECF.Tables("itens").Rows(i).Item("codigo") = strzeron(.Item("codigo"), 13)

                    ' codEAN defaults to "SEM GTIN" and is replaced only by a non-blank trimmed
                    ' value.
                    dsECF.Tables("itens").Rows(i).Item("codEAN") = "SEM GTIN"
                    If Not IsDBNull(.Item("codEAN")) Then
                        If Not Trim(.Item("codEAN")) = "" Then
                            dsECF.Tables("itens").Rows(i).Item("codEAN") = Trim(.Item("codEAN"))
                        End If
                    End If

                    ' Descriptions are cut to 29 characters here, whichever layout
                    ' reemitir_cupom_fiscal used.
                    dsECF.Tables("itens").Rows(i).Item("descricao") = Mid(.Item("descricao"), 1, 29)
                    dsECF.Tables("itens").Rows(i).Item("qtd") = .Item("qtd")
                    dsECF.Tables("itens").Rows(i).Item("ncm") = .Item("ncm")
                    dsECF.Tables("itens").Rows(i).Item("unidade") = .Item("unidade")
                    dsECF.Tables("itens").Rows(i).Item("cod_regimeentrada") = .Item("cod_regimeentrada")

                    ' The promotional layout applies only when the rounded preco differs from the
                    ' rounded precobruto and desconto_v is non-zero. Example: precobruto 100,
                    ' desconto_v 20, qtd 3 give vlbruto 100, desconto 20, vlliquido 80, vltotal
                    ' 240, vltotalbruto 300 and descontototal 60. The net price is precobruto
                    ' minus desconto_v, not preco.
                    If Math.Round(.Item("preco"), 2) <> Math.Round(.Item("precobruto"), 2) And Not .Item("desconto_v") = 0 Then
                        'promocional
                        v_desc_v = Math.Round(.Item("precobruto"), 2) - Math.Round(.Item("desconto_v"), 2)

                        dsECF.Tables("itens").Rows(i).Item("vlbruto") = Math.Round(.Item("precobruto"), 2)
                        dsECF.Tables("itens").Rows(i).Item("desconto") = Math.Round(.Item("desconto_v"), 2)
                        dsECF.Tables("itens").Rows(i).Item("vlliquido") = Math.Round(.Item("precobruto"), 2) - Math.Round(.Item("desconto_v"), 2)
                        dsECF.Tables("itens").Rows(i).Item("vltotal") = dsECF.Tables("itens").Rows(i).Item("qtd") * dsECF.Tables("itens").Rows(i).Item("vlliquido")
                        dsECF.Tables("itens").Rows(i).Item("vltotalbruto") = dsECF.Tables("itens").Rows(i).Item("qtd") * .Item("precobruto")

                        wc_auxdesc = Math.Round(.Item("qtd") * .Item("desconto_v"), 2)

                        dsECF.Tables("itens").Rows(i).Item("descontototal") = wc_auxdesc


                    Else
                        'padrao
                        v_desc_v = Math.Round(.Item("preco"), 2)

                        ' Standard layout: preco is both gross and net, so preco 80 with qtd 3
                        ' gives vltotal and vltotalbruto of 240 and no discount reaches the note.
                        ' A preco below precobruto with desconto_v of 0 also lands here, so the
                        ' lower price is sent as the gross price.
                        dsECF.Tables("itens").Rows(i).Item("vlbruto") = Math.Round(.Item("preco"), 2)
                        dsECF.Tables("itens").Rows(i).Item("desconto") = 0
                        dsECF.Tables("itens").Rows(i).Item("vlliquido") = Math.Round(.Item("preco"), 2)
                        dsECF.Tables("itens").Rows(i).Item("vltotal") = dsECF.Tables("itens").Rows(i).Item("qtd") * dsECF.Tables("itens").Rows(i).Item("vlliquido")
                        dsECF.Tables("itens").Rows(i).Item("vltotalbruto") = dsECF.Tables("itens").Rows(i).Item("qtd") * dsECF.Tables("itens").Rows(i).Item("vlliquido")

                    End If

                    ' v_desc_v, the net unit price chosen above, drives all three estimates. With
                    ' qtd 3, net 80 and tributos_aproximados 30 this adds 72; this sum is later
                    ' replaced by federal plus state.
                    v_auxvalorIbpt = v_auxvalorIbpt + ((.Item("qtd") * Math.Round(v_desc_v, 2) * Math.Round(.Item("tributos_aproximados"), 2)) / 100)

                    If IsDBNull(.Item("ifederal")) Then
                        ' A DBNull rate falls back to the constants in the formula, 4.2 federal
                        ' and 18 state: qtd 3 at 80 adds 10.08 federal and 43.20 state.
                        v_auxIfederallocal = v_auxIfederallocal + ((.Item("qtd") * Math.Round(v_desc_v, 2) * 4.2) / 100)
                    Else
                        v_auxIfederallocal = v_auxIfederallocal + ((.Item("qtd") * Math.Round(v_desc_v, 2) * Math.Round(.Item("ifederal"), 2)) / 100)
                    End If

                    If IsDBNull(.Item("iestadual")) Then
                        v_auxIEstadual = v_auxIEstadual + ((.Item("qtd") * Math.Round(v_desc_v, 2) * 18) / 100)
                    Else
                        v_auxIEstadual = v_auxIEstadual + ((.Item("qtd") * Math.Round(v_desc_v, 2) * Math.Round(.Item("iestadual"), 2)) / 100)
                    End If

                End With

            Next

            ' formas rows line up with cupom_formas by index. parcelas 1 gives "Parcela Unica";
            ' any other count gives the "Parcelado em" text built with inteiro_para_string.
            For i As Integer = 0 To dsCupom.Tables("cupom_formas").Rows.Count - 1

                With dsCupom.Tables("cupom_formas").Rows(i)

                    dsECF.Tables("formas").Rows.Add()

                    dsECF.Tables("formas").Rows(i).Item("descricao") = .Item("descricao")
                    dsECF.Tables("formas").Rows(i).Item("valor") = Math.Round(.Item("valor"), 2)
                    dsECF.Tables("formas").Rows(i).Item("parcelas") = .Item("parcelas")

                    If .Item("parcelas") = 1 Then
                        dsECF.Tables("formas").Rows(i).Item("mensagem") = "Parcela Unica"
                    Else
                        dsECF.Tables("formas").Rows(i).Item("mensagem") = "Parcelado em " & inteiro_para_string(.Item("parcelas")) & " vezes"
                    End If

                    ' The tPag code is chosen by exact upper-cased description; anything not
                    ' listed, including "TROCA" and accented spellings, falls to 99.
                    str_auxforma = UCase(.Item("descricao"))
                    Select Case str_auxforma
                        Case Is = "DINHEIRO"
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "01"
                        Case Is = "CHEQUE"
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "02"
                        Case Is = "CARTAO CREDITO"
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "03"
                        Case Is = "CARTAO DEBITO"
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "04"
                        Case Is = "PAGAMENTO INSTANTANEO (PIX)"
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "17"
                        Case Is = "OUTROS"
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "99"
                        Case Else
                            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "99"
                    End Select

                End With

            Next

            For i = 0 To dsECF.Tables("itens").Rows.Count - 1
                'buscar o pagamento
                With dsECF.Tables("itens").Rows(i)
                    ' v_auxImpostosEmpresa and v_AuxVrTotal receive the same sum of vlliquido ×
                    ' qtd; the first is compared with the payments, the second becomes the fecha
                    ' total and the divisor of the tax percentage. v_AuxDesconto sums desconto ×
                    ' qtd, 20 × 3 = 60 in the promotional example.
                    v_auxImpostosEmpresa = v_auxImpostosEmpresa + (.Item("vlliquido") * .Item("qtd"))

                    v_AuxVrTotal = v_AuxVrTotal + (.Item("vlliquido") * .Item("qtd"))
                    v_AuxDesconto = v_AuxDesconto + (.Item("desconto") * .Item("qtd"))
                End With
            Next

            For i = 0 To dsECF.Tables("formas").Rows.Count - 1
                With dsECF.Tables("formas").Rows(i)
                    v_TotalAuxiliar = v_TotalAuxiliar + .Item("valor")
                End With
            Next

            v_TotalAuxiliar = Math.Round(v_TotalAuxiliar, 2)
            v_auxImpostosEmpresa = Math.Round(v_auxImpostosEmpresa, 2)
            ' Any difference between the rounded item total and the rounded payment total is added
            ' to the first payment: items 240.00 against payments 239.99 give v_alteracao 0.01, so
            ' the first payment grows by 0.01 and the payments add up to the item total.
            If Not v_TotalAuxiliar = v_auxImpostosEmpresa Then
                v_alteracao = v_auxImpostosEmpresa - v_TotalAuxiliar
            End If

            v_alteracao = Math.Round(v_alteracao, 2)

            If Not v_alteracao = 0 Then
                wc_v_alteracao = dsECF.Tables("formas").Rows(0).Item("valor") + v_alteracao
                wc_v_alteracao = Math.Round(wc_v_alteracao, 2)
                dsECF.Tables("formas").Rows(0).Item("valor") = wc_v_alteracao
            End If

            v_auxPercentualDesconto = v_auxvalorIbpt * 100 / v_AuxVrTotal

            'ibpt
            v_auxPercentualDesconto = Math.Round(v_auxPercentualDesconto, 2)
            v_auxvalorIbpt = Math.Round(v_auxvalorIbpt, 2)
            v_auxIfederallocal = Math.Round(v_auxIfederallocal, 2)
            v_auxIEstadual = Math.Round(v_auxIEstadual, 2)
            ' valoribpt is recomputed as rounded federal plus rounded state, discarding the
            ' tributos_aproximados sum: 10.08 + 43.20 gives 53.28, and the percentage becomes
            ' 53.28 × 100 / 240 = 22.2.
            v_auxvalorIbpt = Math.Round(v_auxIfederallocal + v_auxIEstadual, 2)
            v_auxPercentualDesconto = v_auxvalorIbpt * 100 / v_AuxVrTotal
            v_auxPercentualDesconto = Math.Round(v_auxPercentualDesconto, 2)

            ch_auxImposto = ""
            ch_auxdesc = decimal_para_string_nfce(v_AuxDesconto)
            ch_auxtotal = decimal_para_string_nfce(v_AuxVrTotal)

            ' The closing form is the first payment's description, which after
            ' reemitir_cupom_fiscal is "Dinheiro" whenever cash was present.
            If dsECF.Tables("formas").Rows.Count = 0 Then
                str_formafecha = "Dinheiro"
            Else
                str_formafecha = dsECF.Tables("formas").Rows(0).Item("descricao")
            End If

            ' The tax line for infCpl is written only when the rounded percentage is non-zero;
            ' Format with "n2" uses the current culture's separators.
            If Not v_auxPercentualDesconto = 0 Then
                ch_auxImposto = "Trib aprox R$ " & Format(v_auxIfederallocal, "n2") & " Federal e R$ " & Format(v_auxIEstadual, "n2") & " Estadual - Fonte: IBPT"
            End If

            dsECF.Tables("fecha").Rows.Add()
            With dsECF.Tables("fecha").Rows(0)

                .Item("forma") = str_formafecha
                .Item("desconto") = ch_auxdesc
                .Item("total") = ch_auxtotal
                .Item("ibpt") = ch_auxImposto
                .Item("valoribpt") = decimal_para_string_nfce(v_auxvalorIbpt)

            End With

            Return True

        Catch ex As Exception

            erro_comum("(Modulo carregar_dsECF) - " & Err.Description)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Renders dsECF and the shared stNFCe settings into the INI text sent by ACBr: infNFe,
    ''' Identificacao, Emitente, an optional Destinatario, per-item Produto, ICMS, PIS and COFINS
    ''' sections plus IBS/CBS groups when ativar_reforma allows, then Total, Transportador, one pag
    ''' section per payment and DadosAdicionais. Returns the text, or "ERRO" after showing a message
    ''' when anything throws. A non-empty wc_datahora replaces the current time in every date field.
    ''' </summary>
    Function NFCe_gerar_INI(ByVal wn_numeroaleatorio As Integer, ByVal ds As DataSet, ByVal wc_cpfcnpj As String, ByVal wn_nota As Integer, ByVal wn_serie As Integer, wl_offline As Boolean, wl_homologacao As Boolean, Optional ByVal wc_datahora As String = "") As String

        Dim str_Nota As String = wn_nota.ToString
        Dim str_Serie As String = wn_serie.ToString

        Dim auxdatahora As String
        ' One timestamp in dd/MM/yyyy HH:mm:ss serves dhEmi, dhSaiEnt, dhCont and every dPag, so
        ' they all agree.
        If wc_datahora = "" Then
            auxdatahora = DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss")
        Else
            auxdatahora = wc_datahora
        End If

        Dim auxIDE As String = ""
        Dim auxCFOP As String
        Dim auxCST As String
        Dim auxAliq_icms As String
        Dim auxCST_pis As String
        Dim auxAliq_pis As String
        Dim auxCST_cofins As String
        Dim auxAliq_cofins As String
        Dim wl_tem_st As Boolean = False

        Dim v_icms_aliquota As Single = 0
        Dim v_pis_aliquota As Single = 0
        Dim v_cofins_aliquota As Single = 0
        Dim v_auxicms_local As Single = 0
        Dim v_auxpis_local As Single = 0
        Dim v_auxcofins_local As Single = 0
        Dim v_auxtotal_itens As Single = 0
        Dim v_auxicms_total As Single = 0
        Dim v_auxpis_total As Single = 0
        Dim v_auxcofins_total As Single = 0
        Dim v_auxproduto As Single = 0
        Dim v_auxicms_alterado As Single = 0
        Dim v_auxtotal_base As Single = 0
        Dim v_auxTotalBaseCalculo As Single = 0
        Dim v_auxReforma As Single

        Dim v_auxVIBS As Single = 0
        Dim v_auxVCBS As Single = 0

        Try
            criar_linha_nfeini(auxIDE, "[infNFe]")
            criar_linha_nfeini(auxIDE, "Versao", "4.0")
            criar_linha_nfeini(auxIDE, "", "")

            criar_linha_nfeini(auxIDE, "[Identificacao]")
            criar_linha_nfeini(auxIDE, "cUF", stNFCe.ibgeUF)
            criar_linha_nfeini(auxIDE, "cNF", wn_numeroaleatorio.ToString)
            criar_linha_nfeini(auxIDE, "natOp", "VENDA")
            criar_linha_nfeini(auxIDE, "modelo", "65")
            criar_linha_nfeini(auxIDE, "Serie", str_Serie)
            criar_linha_nfeini(auxIDE, "nNF", str_Nota)
            criar_linha_nfeini(auxIDE, "dhEmi", auxdatahora)
            criar_linha_nfeini(auxIDE, "dhSaiEnt", auxdatahora)
            criar_linha_nfeini(auxIDE, "tpNF", "1")
            criar_linha_nfeini(auxIDE, "idDest", "1")
            criar_linha_nfeini(auxIDE, "tpImp", "4")
            ' Offline notes get tpEmis 9 with the contingency time and justification; online notes
            ' get tpEmis 1. EmitirNFCe_completo passes the same flag that picks its offline or
            ' online send routine.
            If wl_offline Then
                criar_linha_nfeini(auxIDE, "tpEmis", "9")
                criar_linha_nfeini(auxIDE, "dhCont", auxdatahora)
                criar_linha_nfeini(auxIDE, "xJust", "EMITIDO OFFLINE POR PROBLEMAS TECNICOS E DE CONEXAO")
            Else
                criar_linha_nfeini(auxIDE, "tpEmis", "1")
            End If
            ' NFCeHomologacao selects tpAmb 2, otherwise 1; the same flag also changes cClassTrib
            ' in the IBS/CBS section.
            If wl_homologacao Then
                criar_linha_nfeini(auxIDE, "tpAmb", "2")
            Else
                criar_linha_nfeini(auxIDE, "tpAmb", "1")
            End If

            criar_linha_nfeini(auxIDE, "finNFe", "1")
            criar_linha_nfeini(auxIDE, "indFinal", "1")
            criar_linha_nfeini(auxIDE, "indPres", "1")
            criar_linha_nfeini(auxIDE, "procEmi", "0")
            criar_linha_nfeini(auxIDE, "verProc", "LordaNor")
            criar_linha_nfeini(auxIDE, "cMunFG", stNFCe.cidadeibge)
            criar_linha_nfeini(auxIDE, "", "")

            criar_linha_nfeini(auxIDE, "[Emitente]")
            criar_linha_nfeini(auxIDE, "CRT", stNFCe.cod_regime)
            criar_linha_nfeini(auxIDE, "CNPJCPF", stNFCe.cnpj)
            criar_linha_nfeini(auxIDE, "xNome", stNFCe.razaonfe)
            criar_linha_nfeini(auxIDE, "IE", stNFCe.ie)

            ' The street line joins the trimmed type and name; xCpl is written only when the
            ' complement is not blank.
            criar_linha_nfeini(auxIDE, "xLgr", Trim(stNFCe.tipologradouro) & " " & Trim(stNFCe.logradouro))
            criar_linha_nfeini(auxIDE, "nro", stNFCe.numero)
            If Not Trim(stNFCe.complemento) = "" Then
                criar_linha_nfeini(auxIDE, "xCpl", Trim(stNFCe.complemento))
            End If
            criar_linha_nfeini(auxIDE, "xBairro", stNFCe.bairro)
            criar_linha_nfeini(auxIDE, "cMun", stNFCe.cidadeibge)
            criar_linha_nfeini(auxIDE, "xMun", stNFCe.cidade)
            criar_linha_nfeini(auxIDE, "cUF", stNFCe.ibgeUF)
            criar_linha_nfeini(auxIDE, "UF", stNFCe.estado)
            ' The CEP goes through cep_numerico, which expects the masked form with the separator
            ' in position 6.
            criar_linha_nfeini(auxIDE, "CEP", cep_numerico(stNFCe.cep))
            criar_linha_nfeini(auxIDE, "cPais", "1058")

            criar_linha_nfeini(auxIDE, "xPais", "BRASIL")
            criar_linha_nfeini(auxIDE, "", "")

            ' The customer section is written only for a non-empty document from
            ' devolver_cpf_cnpj_cliente, always with indIEDest 9.
            If Not wc_cpfcnpj = "" Then
                criar_linha_nfeini(auxIDE, "[Destinatario]")
                criar_linha_nfeini(auxIDE, "CNPJCPF", wc_cpfcnpj)
                criar_linha_nfeini(auxIDE, "indIEDest", "9")
                criar_linha_nfeini(auxIDE, "", "")
            End If

            Dim wc_seq As String = ""
            Dim wc_ean As String = ""

            For i As Integer = 0 To ds.Tables("itens").Rows.Count - 1

                ' wc_seq, from strzeron(i + 1, 3), suffixes every section of one item, so the
                ' Produto, ICMS, PIS, COFINS and IBS/CBS sections of the same item share it, while
                ' nItem carries i + 1.
                wc_seq = strzeron(i + 1, 3)
                wl_tem_st = False

                ' wl_tem_st True selects the plain cfop, CST and rate settings of stNFCe; False
                ' selects the ...ST settings. It is True for cod_regimeentrada 1 and for every
                ' item when cfopST is blank, so a shop without a cfopST never uses the ST
                ' settings.
                If ds.Tables("itens").Rows(i).Item("cod_regimeentrada") = 1 Then 'monofasico
                    wl_tem_st = True
                Else
                    If stNFCe.cfopST = "" Then 'empresa esta configurada para nao ter produtos com substituicao
                        wl_tem_st = True
                    End If
                End If

                If wl_tem_st = True Then
                    auxCFOP = stNFCe.cfop
                    auxCST = stNFCe.icms_cst.ToString
                    auxAliq_icms = decimal_para_string_nfce(stNFCe.icms_aliquota)

                    auxCST_pis = stNFCe.pis_cst.ToString
                    auxAliq_pis = decimal_para_string_nfce(stNFCe.pis_aliquota)
                    auxCST_cofins = stNFCe.cofins_cst.ToString
                    auxAliq_cofins = decimal_para_string_nfce(stNFCe.cofins_aliquota)

                    v_icms_aliquota = stNFCe.icms_aliquota
                    v_pis_aliquota = stNFCe.pis_aliquota
                    v_cofins_aliquota = stNFCe.cofins_aliquota
                Else
                    auxCFOP = stNFCe.cfopST
                    auxCST = stNFCe.icms_cstST.ToString
                    auxAliq_icms = decimal_para_string_nfce(stNFCe.icms_aliquotaST)

                    auxCST_pis = stNFCe.pis_cstST.ToString
                    auxAliq_pis = decimal_para_string_nfce(stNFCe.pis_aliquotaST)
                    auxCST_cofins = stNFCe.cofins_cstST.ToString
                    auxAliq_cofins = decimal_para_string_nfce(stNFCe.cofins_aliquotaST)

                    v_icms_aliquota = stNFCe.icms_aliquotaST
                    v_pis_aliquota = stNFCe.pis_aliquotaST
                    v_cofins_aliquota = stNFCe.cofins_aliquotaST
                End If

                With ds.Tables("itens").Rows(i)

                    criar_linha_nfeini(auxIDE, "[Produto" & wc_seq & "]")

                    criar_linha_nfeini(auxIDE, "nItem", i + 1)
                    criar_linha_nfeini(auxIDE, "cProd", .Item("codigo"))
                    wc_ean = ""
                    If Not IsDBNull(.Item("codEAN")) Then
                        If Not Trim(.Item("codEAN")) = "" Then
                            If my_isnumeric(.Item("codEAN")) Then
                                wc_ean = Trim(.Item("codEAN"))
                            End If
                        End If
                    End If
                    wc_ean = ""
                    criar_linha_nfeini(auxIDE, "cEAN", wc_ean)
                    criar_linha_nfeini(auxIDE, "cEANTrib", wc_ean)
                    ' cBarraTrib repeats the internal product code written in cProd.
                    criar_linha_nfeini(auxIDE, "cBarraTrib", .Item("codigo"))
                    criar_linha_nfeini(auxIDE, "xProd", .Item("descricao"))
                    criar_linha_nfeini(auxIDE, "NCM", .Item("ncm"))
                    criar_linha_nfeini(auxIDE, "CFOP", auxCFOP)
                    criar_linha_nfeini(auxIDE, "uCom", .Item("unidade"))
                    criar_linha_nfeini(auxIDE, "qCom", .Item("qtd"))

                    ' vUnCom, vProd and vUnTrib carry gross values and the discount travels
                    ' separately in vDesc, so vProd minus vDesc gives the item's net value: 300 −
                    ' 60 = 240 in the promotional example.
                    criar_linha_nfeini(auxIDE, "vUnCom", decimal_para_string_nfce(.Item("vlbruto")))
                    criar_linha_nfeini(auxIDE, "vProd", decimal_para_string_nfce(.Item("vltotalbruto")))
                    criar_linha_nfeini(auxIDE, "uTrib", .Item("unidade"))
                    criar_linha_nfeini(auxIDE, "qTrib", .Item("qtd"))

                    criar_linha_nfeini(auxIDE, "vUnTrib", decimal_para_string_nfce(.Item("vlbruto")))

                    ' vDesc is the unit discount when qtd is 1 and descontototal otherwise; both
                    ' agree for a single unit. An item with desconto 0 gets 0, which also covers
                    ' the standard layout where descontototal is never set.
                    If Not .Item("desconto") = 0 Then
                        If .Item("qtd") = 1 Then
                            criar_linha_nfeini(auxIDE, "vDesc", decimal_para_string_nfce(.Item("desconto")))
                        Else
                            criar_linha_nfeini(auxIDE, "vDesc", decimal_para_string_nfce(.Item("descontototal")))
                        End If
                    Else
                        criar_linha_nfeini(auxIDE, "vDesc", 0)
                    End If

                    criar_linha_nfeini(auxIDE, "indTot", "1")
                    criar_linha_nfeini(auxIDE, "", "")

                End With


                ' Taxes are computed on the net vltotal and rounded per item before summing, so
                ' the [Total] values equal the sum of the item values. With vltotal 240 and an 18
                ' rate, the item ICMS is 43.20.
                v_auxicms_local = Math.Round(((ds.Tables("itens").Rows(i).Item("vltotal") * v_icms_aliquota) / 100), 2)
                v_auxpis_local = Math.Round(((ds.Tables("itens").Rows(i).Item("vltotal") * v_pis_aliquota) / 100), 2)
                v_auxcofins_local = Math.Round(((ds.Tables("itens").Rows(i).Item("vltotal") * v_cofins_aliquota) / 100), 2)

                ' Two running totals: v_auxtotal_itens sums gross vltotalbruto for [Total] vProd,
                ' and v_auxproduto sums net vltotal for vNF and the IBS/CBS base.
                v_auxtotal_itens = v_auxtotal_itens + ds.Tables("itens").Rows(i).Item("vltotalbruto")
                v_auxicms_total = v_auxicms_total + v_auxicms_local
                v_auxpis_total = v_auxpis_total + v_auxpis_local
                v_auxcofins_total = v_auxcofins_total + v_auxcofins_local
                v_auxproduto = v_auxproduto + ds.Tables("itens").Rows(i).Item("vltotal")


                ' cod_regime 1 writes CSOSN with zero base, rate and value for ICMS, PIS and
                ' COFINS; any other regime writes CST with the base, the rate and the per-item
                ' value computed above.
                Select Case stNFCe.cod_regime
                    Case 1 'simples nacional
                        v_auxTotalBaseCalculo = 0
                        criar_linha_nfeini(auxIDE, "[ICMS" & wc_seq & "]")
                        criar_linha_nfeini(auxIDE, "orig", "0")
                        criar_linha_nfeini(auxIDE, "CSOSN", auxCST)
                        criar_linha_nfeini(auxIDE, "modBC", "3")
                        criar_linha_nfeini(auxIDE, "vBC", "0")
                        criar_linha_nfeini(auxIDE, "pICMS", "0")
                        criar_linha_nfeini(auxIDE, "vICMS", "0")
                        criar_linha_nfeini(auxIDE, "", "")
                        criar_linha_nfeini(auxIDE, "[PIS" & wc_seq & "]")
                        criar_linha_nfeini(auxIDE, "CST", auxCST_pis)
                        criar_linha_nfeini(auxIDE, "vBC", "0")
                        criar_linha_nfeini(auxIDE, "pPIS", "0")
                        criar_linha_nfeini(auxIDE, "vPIS", "0")
                        criar_linha_nfeini(auxIDE, "", "")
                        criar_linha_nfeini(auxIDE, "[COFINS" & wc_seq & "]")
                        criar_linha_nfeini(auxIDE, "CST", auxCST_cofins)
                        criar_linha_nfeini(auxIDE, "vBC", "0")
                        criar_linha_nfeini(auxIDE, "pCOFINS", "0")
                        criar_linha_nfeini(auxIDE, "vCOFINS", "0")
                        criar_linha_nfeini(auxIDE, "", "")
                    Case Else 'lucro presumido ou real
                        ' The ICMS base is vltotal when wl_tem_st is True or the ST rate is
                        ' non-zero; with the ST settings and a zero ST rate the base is 0, and
                        ' vICMS is 0 too because that same zero rate produced v_auxicms_local.
                        If wl_tem_st Then
                            v_auxTotalBaseCalculo = ds.Tables("itens").Rows(i).Item("vltotal")
                        Else
                            If Not stNFCe.icms_aliquotaST = 0 Then
                                v_auxTotalBaseCalculo = ds.Tables("itens").Rows(i).Item("vltotal")
                            Else 'cst60 tem iscms mas sem valores por causa da substituicao
                                v_auxTotalBaseCalculo = 0
                            End If
                        End If
                        criar_linha_nfeini(auxIDE, "[ICMS" & wc_seq & "]")
                        criar_linha_nfeini(auxIDE, "orig", "0")
                        criar_linha_nfeini(auxIDE, "CST", auxCST)
                        criar_linha_nfeini(auxIDE, "modBC", "3")
                        criar_linha_nfeini(auxIDE, "vBC", decimal_para_string_nfce(v_auxTotalBaseCalculo))
                        criar_linha_nfeini(auxIDE, "pICMS", auxAliq_icms)
                        criar_linha_nfeini(auxIDE, "vICMS", decimal_para_string_nfce(v_auxicms_local))
                        criar_linha_nfeini(auxIDE, "", "")
                        criar_linha_nfeini(auxIDE, "[PIS" & wc_seq & "]")
                        criar_linha_nfeini(auxIDE, "CST", auxCST_pis)
                        ' PIS and COFINS bases are always the item's vltotal, independent of the
                        ' ICMS base.
                        criar_linha_nfeini(auxIDE, "vBC", decimal_para_string_nfce(ds.Tables("itens").Rows(i).Item("vltotal")))
                        criar_linha_nfeini(auxIDE, "pPIS", auxAliq_pis)
                        criar_linha_nfeini(auxIDE, "vPIS", decimal_para_string_nfce(v_auxpis_local))
                        criar_linha_nfeini(auxIDE, "", "")

                        criar_linha_nfeini(auxIDE, "[COFINS" & wc_seq & "]")
                        criar_linha_nfeini(auxIDE, "CST", auxCST_cofins)
                        criar_linha_nfeini(auxIDE, "vBC", decimal_para_string_nfce(ds.Tables("itens").Rows(i).Item("vltotal")))
                        criar_linha_nfeini(auxIDE, "pCOFINS", auxAliq_cofins)
                        criar_linha_nfeini(auxIDE, "vCOFINS", decimal_para_string_nfce(v_auxcofins_local))
                        criar_linha_nfeini(auxIDE, "", "")

                End Select

                ' v_auxtotal_base feeds [Total] vBC for regimes other than 1; under regime 1 each
                ' item adds 0 and the total is written as a literal 0.
                v_auxtotal_base += v_auxTotalBaseCalculo

                ' The IBS/CBS groups appear only when ativar_reforma returns True, which requires
                ' cod_regime 3.
                If ativar_reforma(stNFCe.fase_reforma, stNFCe.cod_regime) Then
                    'cod_regime 1=simples nacional; 2=simples nacional excesso; 3=regime normal

                    criar_linha_nfeini(auxIDE, "[IBSCBS" & wc_seq & "]")
                    criar_linha_nfeini(auxIDE, "CST", "000")
                    If wl_homologacao Then
                        ' In homologation cClassTrib is written empty through the extra True
                        ' argument; otherwise the fixed class code is used.
                        criar_linha_nfeini(auxIDE, "cClassTrib", "", True)
                    Else
                        criar_linha_nfeini(auxIDE, "cClassTrib", "000001")
                    End If
                    criar_linha_nfeini(auxIDE, "", "")


                    ' Fixed rates: IBS at 0.1% and CBS at 0.9% of vltotal, each rounded per item.
                    ' vltotal 240 gives vIBS 0.24 and vCBS 2.16; the state share repeats vIBS and
                    ' the municipal share is 0.
                    v_auxReforma = Math.Round(ds.Tables("itens").Rows(i).Item("vltotal") * 0.001, 2)
                    v_auxVIBS = v_auxVIBS + v_auxReforma
                    criar_linha_nfeini(auxIDE, "[gIBSCBS" & wc_seq & "]")
                    criar_linha_nfeini(auxIDE, "vBC", decimal_para_string_nfce(ds.Tables("itens").Rows(i).Item("vltotal")))
                    criar_linha_nfeini(auxIDE, "vIBS", decimal_para_string_nfce(v_auxReforma))
                    criar_linha_nfeini(auxIDE, "", "")

                    criar_linha_nfeini(auxIDE, "[gIBSUF" & wc_seq & "]")
                    criar_linha_nfeini(auxIDE, "pIBSUF", decimal_para_string_nfce(0.1))
                    criar_linha_nfeini(auxIDE, "vIBSUF", decimal_para_string_nfce(v_auxReforma))
                    criar_linha_nfeini(auxIDE, "", "")

                    criar_linha_nfeini(auxIDE, "[gIBSMun" & wc_seq & "]")
                    criar_linha_nfeini(auxIDE, "pIBSMun", decimal_para_string_nfce(0))
                    criar_linha_nfeini(auxIDE, "vIBSMun", decimal_para_string_nfce(0))
                    criar_linha_nfeini(auxIDE, "", "")

                    v_auxReforma = Math.Round(ds.Tables("itens").Rows(i).Item("vltotal") * 0.009, 2)
                    v_auxVCBS = v_auxVCBS + v_auxReforma
                    criar_linha_nfeini(auxIDE, "[gCBS" & wc_seq & "]")
                    criar_linha_nfeini(auxIDE, "pCBS", decimal_para_string_nfce(0.9))
                    criar_linha_nfeini(auxIDE, "vCBS", decimal_para_string_nfce(v_auxReforma))
                    criar_linha_nfeini(auxIDE, "", "")

                End If

            Next


            ' [Total] values come from the sums gathered in the item loop, not from the fecha row,
            ' except vDesc.
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "[Total]", "")
            Select Case stNFCe.cod_regime
                Case 1 'simples nacional
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vBC", "0")
                Case Else
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vBC", decimal_para_string_nfce(v_auxtotal_base))
            End Select

            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vICMS", decimal_para_string_nfce(v_auxicms_total))
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vProd", decimal_para_string_nfce(v_auxtotal_itens))
            ' vDesc comes from fecha, the sum of desconto × qtd computed in carregar_dsECF, 60 in
            ' the promotional example.
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vDesc", decimal_para_string_nfce(ds.Tables("fecha").Rows(0).Item("desconto")))
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vPIS", decimal_para_string_nfce(v_auxpis_total))
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vCOFINS", decimal_para_string_nfce(v_auxcofins_total))
            ' vNF is the net item sum, the value carregar_dsECF reconciled the payments to.
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vNF", decimal_para_string_nfce(v_auxproduto))
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "", "")

            If ativar_reforma(stNFCe.fase_reforma, stNFCe.cod_regime) Then
                'cod_regime 1=simples nacional; 2=simples nacional excesso; 3=regime normal

                criar_linha_nfeini(auxIDE, "[IBSCBSTot]")
                ' The IBS/CBS totals reuse the same sums: the base is the net item total, vIBSUF
                ' repeats vIBS because the municipal share is 0, and every credit and deferral
                ' field is 0.
                criar_linha_nfeini(auxIDE, "vBCIBSCBS", decimal_para_string_nfce(v_auxproduto))
                criar_linha_nfeini(auxIDE, "[gIBS]")
                criar_linha_nfeini(auxIDE, "vIBS", decimal_para_string_nfce(v_auxVIBS))
                criar_linha_nfeini(auxIDE, "vCredPres", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vCredPresCondSus", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "[gIBSUFTot]")
                criar_linha_nfeini(auxIDE, "vDif", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vDevTrib", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vIBSUF", decimal_para_string_nfce(v_auxVIBS))
                criar_linha_nfeini(auxIDE, "[gIBSMunTot]")
                criar_linha_nfeini(auxIDE, "vDif", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vDevTrib", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vIBSMun", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "[gCBSTot]")
                criar_linha_nfeini(auxIDE, "vDif", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vDevTrib", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vCBS", decimal_para_string_nfce(v_auxVCBS))
                criar_linha_nfeini(auxIDE, "vCredPres", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "vCredPresCondSus", decimal_para_string_nfce(0))
                criar_linha_nfeini(auxIDE, "", "")

            End If

            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "[Transportador]")
            'sem frete (conforme app nfce)
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "modFrete", "9") '0=CIF; 1=FOB; 2=Terceiros; 9=Nenhum
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "", "")

            ' One pag section per formas row in table order, so cash comes first after
            ' reemitir_cupom_fiscal. Code 99 also writes xPag OUTROS, and codes 03, 04 and 17 add
            ' tpIntegra 2.
            For i = 0 To ds.Tables("formas").Rows.Count - 1
                wc_seq = strzeron(i + 1, 3)
                With ds.Tables("formas").Rows(i)

                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "[pag" & wc_seq & "]")
                    ' indPag is 0 for every payment, whatever its parcelas.
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "indPag", "0")

                    If .Item("codigoforma") = "99" Then
                        ACBr_Funcoes.criar_linha_nfeini(auxIDE, "xPag", "OUTROS")
                    End If
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "tPag", .Item("codigoforma"))
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "vPag", decimal_para_string_nfce(.Item("valor")))
                    Select Case .Item("codigoforma")
                        Case "03", "04", "17"
                            '03=Cartão de Credito
                            '04=Cartão de Debito
                            '17=Pagamento Instantaneo (PIX) 
                            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "tpIntegra", "2")
                    End Select
                    'ID: YA04 / Campo: dPag / Tipo: D / Tam: 10 /  / Desc: Data do Pagamento (Versão 4.00) / Aceita apenas nos meios de pagamento 03-Cartão de Credito, 04-Cartão de Debito, 17-Pagamento Instantaneo (PIX) 
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "dPag", auxdatahora)
                    ACBr_Funcoes.criar_linha_nfeini(auxIDE, "", "")
                End With
            Next

            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "[DadosAdicionais]", "")

            ' infCpl carries the tax estimate line from fecha, empty when the percentage was 0 and
            ' on the test path.
            ACBr_Funcoes.criar_linha_nfeini(auxIDE, "infCpl", ds.Tables("fecha").Rows(0).Item("ibpt"))

        Catch ex As Exception
            erro_comum("Modulo (NFCe_gerar_INI) - " & Err.Description)
            ' Both emission routines check this sentinel; any partly built text is discarded.
            Return "ERRO"
        End Try

        Return auxIDE

    End Function

    ''' <summary>
    ''' Drops the separator from a masked CEP by taking characters 1-5 and 7-9: "12345-678" becomes
    ''' "12345678".
    ''' </summary>
    Function cep_numerico(ByVal wc_cep As String) As String
        Dim strAux As String
        strAux = Mid(wc_cep, 1, 5) & Mid(wc_cep, 7, 3)
        Return strAux
    End Function

    ''' <summary>
    ''' Sends a one-item test note worth 1 through the normal numbering and online send. It consumes
    ''' a number from nfce_controle, has no offline or limbo handling and records nothing on a
    ''' pedido; on authorization the note is stored through
    ''' incluir_nfce_canceladainutilizada_comunicacao with type "Y", and its key, number and value
    ''' are kept in stNFCe's test fields. Failures tell the user the number must be voided.
    ''' </summary>
    Function EmitirNFCe_TESTE() As Boolean
        Dim dsECF As New DataSet

        criar_tabela("itens", dsECF, True)
        criar_tabela("formas", dsECF, True)
        criar_tabela("fecha", dsECF, True)

        dsECF.Tables("itens").Columns.Add("codigo", GetType(String))
        dsECF.Tables("itens").Columns.Add("codEAN", GetType(String))
        dsECF.Tables("itens").Columns.Add("descricao", GetType(String))
        dsECF.Tables("itens").Columns.Add("qtd", GetType(Integer))
        dsECF.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("desconto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vltotal", GetType(Single))
        dsECF.Tables("itens").Columns.Add("vltotalbruto", GetType(Single))
        dsECF.Tables("itens").Columns.Add("ncm", GetType(String))
        dsECF.Tables("itens").Columns.Add("unidade", GetType(String))
        dsECF.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        dsECF.Tables("itens").Columns.Add("descontototal", GetType(Single))

        dsECF.Tables("formas").Columns.Add("descricao", GetType(String))
        dsECF.Tables("formas").Columns.Add("valor", GetType(Single))
        dsECF.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        dsECF.Tables("formas").Columns.Add("mensagem", GetType(String))
        dsECF.Tables("formas").Columns.Add("codigoforma", GetType(String))

        dsECF.Tables("fecha").Columns.Add("forma", GetType(String))
        dsECF.Tables("fecha").Columns.Add("desconto", GetType(String))
        dsECF.Tables("fecha").Columns.Add("total", GetType(String))
        dsECF.Tables("fecha").Columns.Add("ibpt", GetType(String))
        dsECF.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        ' carregar_dsECF_TESTE fills the same tables with fixed values in place of a sale.
        If Not carregar_dsECF_TESTE(dsECF) Then
            Return False
        End If

        Try

            Dim tbControleNF As New DataTable

            ' Pedido code 0 is passed, so the reuse path applies only if a pedido_cabec row with
            ' codigo 0 holds error columns; otherwise a fresh number is drawn.
            tbControleNF = devolver_atualizar_nf_serie(0)

            If tbControleNF.Rows(0).Item("vf") = False Then
                erro_comum("Numeração da NFC-e" & vbCrLf &
                           tbControleNF.Rows(0).Item("msg"))
                Return False
            End If

            Dim wn_quantitens As Integer = dsECF.Tables("itens").Rows.Count
            Dim wn_numero As Integer = tbControleNF.Rows(0).Item("numero")
            Dim wn_serie As Integer = tbControleNF.Rows(0).Item("serie")
            Dim wl_offline As Boolean = tbControleNF.Rows(0).Item("NFCeOffLine")
            Dim wl_homologacao As Boolean = tbControleNF.Rows(0).Item("NFCeHomologacao")

            Dim wn_numeroaleatorio As Integer = GerarNumeroAleatorio8Digitos()

            ' No customer document is passed, so the note has no [Destinatario] section; offline
            ' and homologation flags still come from loja.
            Dim v_arquivoini As String = NFCe_gerar_INI(wn_numeroaleatorio,
                                                        dsECF,
                                                        "", wn_numero, wn_serie, wl_offline, wl_homologacao)

            If v_arquivoini = "ERRO" Then
                Return False
            End If

            stNFCe.NFCeVelmerexConfirma = False
            stNFCe.NFCeVelmerexINI = v_arquivoini

            ' Same review step as EmitirNFCe_completo, but cancelling only returns False; no
            ' number is recorded anywhere.
            If stNFCe.NFCeVelmerex = True Then
                frmNFCeVelmerexINI.ShowDialog()
                If stNFCe.NFCeVelmerexConfirma = False Then
                    Return False
                End If
                v_arquivoini = stNFCe.NFCeVelmerexINI
            End If

            Dim tbRet As New DataTable

            exibir_aguardando_sefaz()

            tbRet = ACBr_Funcoes.ACBr_EmitirNFCe(v_arquivoini, wn_numero, wn_quantitens)

            fechar_aguardando()

            ' Any unprocessed result, offline or not, ends the test and asks for the number to be
            ' voided.
            If tbRet.Rows(0).Item("processado") = False Then
                erro_comum(tbRet.Rows(0).Item("XMotivo") & Chr(13) & Chr(10) &
                           "NFC-e numero " & wn_numero & " deve ser inutilizada.")
                Return False
            End If

            ' Same CStat handling as EmitirNFCe_completo: 539 and 206 invite a retry, 100 is
            ' authorized, and every other code ends with the voiding message.
            Select Case tbRet.Rows(0).Item("CStat")
                Case 539
                    erro_comum(tbRet.Rows(0).Item("XMotivo") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Tente emitir novamente.")
                    Return False
                Case 206
                    erro_comum(tbRet.Rows(0).Item("XMotivo") & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Tente emitir novamente.")
                    Return False
                Case 100
                    stNFCe.NomeArq = tbRet.Rows(0).Item("NomeArq")
                    stNFCe.chDfe = tbRet.Rows(0).Item("chDfe")
                    stNFCe.nfcenumero = wn_numero
                    stNFCe.nfceserie = wn_serie
                    stNFCe.cnpjemissor = stNFCe.cnpj

                    ' Printing gets the file path with the offline flag False, as in the
                    ' authorized branch of EmitirNFCe_completo.
                    imprimir_nfce_Windows(stNFCe.NomeArq, "", False)

                    incluir_nfce_canceladainutilizada_comunicacao(Today, stNFCe.cnpjemissor, wn_numero, wn_serie, "Y", stNFCe.chDfe, 1, tbRet.Rows(0).Item("xmlsat"))

                    ' The key, the number and the value 1 are kept in stNFCe for use after the
                    ' test returns.
                    stNFCe.chaveacessoteste = stNFCe.chDfe
                    stNFCe.numeronfeteste = wn_numero
                    stNFCe.valorteste = 1

                    Return True

                Case Else
                    erro_comum(tbRet.Rows(0).Item("XMotivo") & Chr(13) & Chr(10) &
                                                  "NFC-e numero " & wn_numero & " deve ser inutilizada.")
                    Return False
            End Select

        Catch ex As Exception

            erro_comum(Err.Description)
            ' Return Nothing gives False to the caller.
            Return (Nothing)


        End Try

    End Function

    ''' <summary>
    ''' Builds the fixed test content: one item with code 123, quantity 1, value 1 and
    ''' cod_regimeentrada 1, so NFCe_gerar_INI uses the plain cfop and CST settings; one DINHEIRO
    ''' payment of 1 coded 01; and a fecha row with zero discount and no tax line. descontototal is
    ''' left unset; NFCe_gerar_INI reads it only for items with a non-zero desconto.
    ''' </summary>
    Function carregar_dsECF_TESTE(ByVal dsECF As DataSet) As Boolean

        Dim i As Integer = 0

        Try

            dsECF.Tables("itens").Rows.Add()
            dsECF.Tables("itens").Rows(i).Item("codigo") = strzeron(123, 13)
            dsECF.Tables("itens").Rows(i).Item("codEAN") = "SEM GTIN"
            dsECF.Tables("itens").Rows(i).Item("descricao") = "PRODUTO TESTE DE EMISSAO"
            dsECF.Tables("itens").Rows(i).Item("qtd") = 1
            dsECF.Tables("itens").Rows(i).Item("ncm") = "64041900"
            dsECF.Tables("itens").Rows(i).Item("unidade") = "UN"
            dsECF.Tables("itens").Rows(i).Item("cod_regimeentrada") = 1
            dsECF.Tables("itens").Rows(i).Item("vlbruto") = 1
            dsECF.Tables("itens").Rows(i).Item("desconto") = 0
            dsECF.Tables("itens").Rows(i).Item("vlliquido") = 1
            dsECF.Tables("itens").Rows(i).Item("vltotal") = 1
            dsECF.Tables("itens").Rows(i).Item("vltotalbruto") = 1

            dsECF.Tables("formas").Rows.Add()
            dsECF.Tables("formas").Rows(i).Item("descricao") = "DINHEIRO"
            dsECF.Tables("formas").Rows(i).Item("valor") = 1
            dsECF.Tables("formas").Rows(i).Item("parcelas") = 1
            dsECF.Tables("formas").Rows(i).Item("mensagem") = "Parcela Unica"
            dsECF.Tables("formas").Rows(i).Item("codigoforma") = "01"

            dsECF.Tables("fecha").Rows.Add()
            With dsECF.Tables("fecha").Rows(0)
                .Item("forma") = "DINHEIRO"
                ' The numeric 0 assigned to fecha's String columns is stored as text.
                .Item("desconto") = 0
                .Item("total") = 1
                .Item("ibpt") = ""
                .Item("valoribpt") = 0
            End With

            Return True

        Catch ex As Exception

            erro_comum("(Modulo carregar_dsECF_TESTE) - " & Err.Description)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Order matters: pending offline notes are sent first, and limbo is handled only if the queue
    ''' was empty or sent and the authority is still reachable. ACBr is finalised on every exit after it was
    ''' initialised.
    ''' </summary>
    Function resolver_contingencia() As Boolean
        'passo 10 do manual

        'limbo (emitiu em on e PF retornou inativo/sem rede e não foi inutilizada/cancelada/autorizada)

        'on (emitiu em on e na devolução verificou que a PF estava off)

        If AtualizarVersaoNFCe.verificar_se_offline() Then
            ' Returns at once while verificar_se_offline reports contingency, before ACBr is
            ' started, so nothing is sent and nothing needs finalizing.
            Return False
        End If

        Dim tbRet As New DataTable

        'se Parou a comunicacao com a sefaz (emissao pela nfc-e offline) então sai desta rotina e trata no emitir

        If Not ACBr_Funcoes.ACBr_Inicializar("off", stNFCe.arquivoINI, stNFCe.exibirmensagens) Then
            ' ACBr is started in "off" mode for the queue and limbo work; each later exit calls
            ' ACBr_Finalizar with the same mode.
            Return False
        End If

        'tentar enviar as notas offline
        '---------------------------------------------------

        If Not enviar_nfce_offline() AndAlso AtualizarVersaoNFCe.verificar_se_offline() Then
            ' Reached when enviar_nfce_offline returns False, because the queue was empty or a
            ' send hit an offline reply, and verificar_se_offline then reports contingency; limbo
            ' is left for a later run.
            ACBr_Funcoes.ACBr_Finalizar("off", stNFCe.exibirmensagens)
            Return False 'nao conseguiu enviar as nfce offline e sefaz esta ativa
        End If

        ' Checked again after the queue step, so limbo rows are worked only while
        ' verificar_se_offline reports online.
        If AtualizarVersaoNFCe.verificar_se_offline() Then
            ACBr_Funcoes.ACBr_Finalizar("off", stNFCe.exibirmensagens)
            Return False

        End If

        'conseguiu enviar a "fila de offline" e tratar as limbo
        '---------------------------------------------------

        resolver_nfce_limbo()

        ' ACBr is finalized before acerta_barra_fila runs, so that step works without it.
        ACBr_Funcoes.ACBr_Finalizar("off", stNFCe.exibirmensagens)

        'acertar notas pendentes que temos registros no nfce offline e não está no Limbo (tipo=offline)

        RotinasDados.acerta_barra_fila()

        ' True means the queue step and the limbo pass were attempted; the result of
        ' resolver_nfce_limbo is not used.
        Return True

    End Function

    ''' <summary>
    ''' Sends every queued offline note in scope. Returns False when the queue is empty or cannot be
    ''' loaded, and when a send gets an offline reply, after switching to off and leaving that row
    ''' and the rest in the table. Processed replies delete the row: codes 100 and 204 silently, any
    ''' other code after copying the note and reason to the offline error table. An unprocessed
    ''' reply that is not offline keeps its row for a later run. Returns True after the loop.
    ''' </summary>
    Function enviar_nfce_offline() As Boolean
        Dim tbNFCe_offline As New DataTable
        Dim wl_tem_nfce_offline As Boolean = True

        Try
            ' With NFCeDetalhada the queue is loaded through carrega_cadastro_padrao_string on
            ' cnpjemissor with the current CNPJ; otherwise through carrega_cadastro_padrao with
            ' codigo and an empty value.
            If Not stNFCe.NFCeDetalhada Then
                tbNFCe_offline = carrega_cadastro_padrao("nfce_offline", "codigo", "")
            Else
                tbNFCe_offline = carrega_cadastro_padrao_string("nfce_offline", "cnpjemissor", stNFCe.cnpj)
            End If

            ' An empty load and a failing load are treated alike: nothing is sent and the caller
            ' gets False.
            If tb_Vazia(tbNFCe_offline) Then
                wl_tem_nfce_offline = False
            End If
        Catch ex As Exception
            wl_tem_nfce_offline = False
        End Try

        If Not wl_tem_nfce_offline Then
            Return False
        End If

        Dim i As Integer
        Dim dr As DataRow
        Dim tbRet As New DataTable

        For i = 0 To tbNFCe_offline.Rows.Count - 1

            dr = tbNFCe_offline.Rows(i)
            ' Each row's stored xmlnfe is sent as stored, in table order.
            tbRet = ACBr_Funcoes.ACBr_EnviarNFCePendente(dr.Item("xmlnfe"))

            If tbRet.Rows(0).Item("processado") = False Then
                If tbRet.Rows(0).Item("offline") = True Then
                    ' The first offline reply switches to off and stops; the remaining rows wait
                    ' for the next run.
                    NFCe_ViradaOnOff("off")
                    Return False
                End If
            Else
                'processado=true

                Select Case tbRet.Rows(0).Item("CStat")
                Case 100 'retorno ideal
                Case 204 'retornou já estar autorizada
                Case Else

                    'erro ao enviar a nfce offline ja deu erro no cache, mas conseguiu enviar ate eu identificar o erro de novo neste processamento limbo
                    incluir_nfce_offlineerro(dr.Item("nfcenumero"), dr.Item("nfceserie"), dr.Item("cnpjemissor"), dr.Item("chaveacesso"), dr.Item("xmlnfe"), tbRet.Rows(0).Item("xmotivo"), "nfce_offline - não transmitida")

                End Select

                'boa, foi incluido no LIMBO para resolver.
                apagar_registro_nfce_offline_e_limbo("nfce_offline", dr.Item("codigo"), stNFCe.exibirmensagens)

            End If

            dr = Nothing

        Next

        Return True

    End Function

    ''' <summary>
    ''' Settles each nfce_limbo row by its tipo. "I" voids the number, "C" only removes the row, and
    ''' "X" first consults SEFAZ by access key: CStat 100 leads to cancellation by substitution
    ''' ("CS"), 217 to voiding, anything else leaves v_comando empty so the row is logged and kept.
    ''' Rows with a command are deleted after handling, whether the void or cancellation succeeded
    ''' or was logged as an error. An offline reply at any step switches to off and returns True,
    ''' leaving the remaining rows; an empty or unreadable limbo returns False.
    ''' </summary>
    Function resolver_nfce_limbo() As Boolean
        Dim tbLimbo As New DataTable
        Dim wl_tem_limbo As Boolean = True

        'Sempre vai ter a trava registro virado, se nao existe mais registro no limbo então foi emitido tudo que faltava,
        'conforme passo 10 do manual onde so começa a resolver limbo depois que resolveu todo o offline

        Try
            ' Same scope rule as enviar_nfce_offline: per CNPJ through
            ' carrega_cadastro_padrao_string when NFCeDetalhada is set, otherwise through
            ' carrega_cadastro_padrao.
            If Not stNFCe.NFCeDetalhada Then
                tbLimbo = carrega_cadastro_padrao("nfce_limbo", "codigo", "")
            Else
                tbLimbo = carrega_cadastro_padrao_string("nfce_limbo", "cnpjemissor", stNFCe.cnpj)
            End If

            If tb_Vazia(tbLimbo) Then
                wl_tem_limbo = False
            End If
        Catch ex As Exception
            wl_tem_limbo = False
        End Try

        If Not wl_tem_limbo Then
            Return False
        End If

        Dim i As Integer
        Dim dr As DataRow
        Dim v_comando As String
        v_comando = Chr(13) & Chr(10)
        Dim tbRetConsulta As New DataTable
        Dim tbRet As New DataTable
        Dim tbRetEvento As New DataTable
        Dim ch_IniEvento As String

        For i = 0 To tbLimbo.Rows.Count - 1

            dr = tbLimbo.Rows(i)
            ' Cleared per row so a command from the previous row never carries over; it stays
            ' empty for tipo values other than I, C and X.
            v_comando = ""

            Select Case dr.Item("tipo")
                Case "I"
                    v_comando = "I"
                Case "C"
                    v_comando = "C"
                Case "X"

                    ' The consult uses "off" mode, the mode resolver_contingencia started ACBr in.
                    tbRetConsulta = ACBr_Funcoes.ACBr_Consultar("off", dr.Item("chaveacesso"))

                    If tbRetConsulta.Rows(0).Item("processado") = False Then
                        If tbRetConsulta.Rows(0).Item("offline") = True Then
                            NFCe_ViradaOnOff("off")
                            ' An offline consult switches to off and returns True, leaving this
                            ' row and the rest for a later run.
                            Return True

                        End If
                    Else
                        Select Case tbRetConsulta.Rows(0).Item("CStat")
                        Case 100 'retorno cancelar autorizado
                            v_comando = "CS"
                        Case 217 'retornou que nao existe a chave
                            v_comando = "I"
                        Case Else
                            'como passou pela consulta e não deu erro de offline, continuou. 
                            'temos siturações que mesmo na consulta ele diz que não transmitiu oi diz que ja estava cancelada. nestes casos nao devemos excluir da lista e manter para tratar no cancelamento

                        End Select
                    End If
            End Select

            Select Case v_comando

                Case "I"

                    'verificar se a notação já foi inutilizada, foi sim, então deve inutilizar.
                    tbRet = ACBr_Funcoes.ACBr_Inutilizar("off", Today.Year, dr.Item("cnpjemissor"), dr.Item("nfceserie"), dr.Item("nfcenumero"))

                    If tbRet.Rows(0).Item("processado") = False Then
                        If tbRet.Rows(0).Item("offline") = True Then
                            NFCe_ViradaOnOff("off")
                            ' Same early exit on an offline reply; the row keeps its tipo for the
                            ' next run.
                            Return True
                        End If
                    Else
                        ' Codes 102, 206 and 563 are all recorded as voided, type "I", with the
                        ' returned xmlsatcancela; any other code goes to the offline error table.
                        If tbRet.Rows(0).Item("CStat") = 102 Or tbRet.Rows(0).Item("CStat") = 206 Or tbRet.Rows(0).Item("CStat") = 563 Then
                            incluir_nfce_canceladainutilizada_comunicacao(Today, dr.Item("cnpjemissor"), dr.Item("nfcenumero"), dr.Item("nfceserie"), "I", "", 0, tbRet.Rows(0).Item("xmlsatcancela"))
                        Else
                            incluir_nfce_offlineerro(dr.Item("nfcenumero"), dr.Item("nfceserie"), dr.Item("cnpjemissor"), dr.Item("chaveacesso"), "", tbRet.Rows(0).Item("xmotivo"), "nfce_limbo - não foi possível inutilizar")
                        End If
                    End If


                ' Type "C" needs nothing sent; the row is simply deleted below.
                Case "C"

                    'foi inutilizada, então não existe mais

                Case "CS"

                    'cancelar por substituição, cancela as notas que são virada de contingencia quando retornar o sefaz.

                    Dim wc_chave As String = dr.Item("chaveacesso")
                    ' The protocol comes from this row's own consultation, which is why "CS" is
                    ' set only from a CStat 100 consult.
                    Dim wc_ProtocoloNota As String = tbRetConsulta.Rows(0).Item("protocolo")
                    ' chaveref is read from the limbo row and sent as chNFeRef, the key of the
                    ' replacing note.
                    Dim wc_chaveref As String = dr.Item("chaveref")
                    ch_IniEvento = criar_ini_envento_cs(wc_chave, wc_ProtocoloNota, wc_chaveref)
                    tbRetEvento = ACBr_Funcoes.ACBr_EnviarEvento(ch_IniEvento)

                    If tbRetEvento.Rows(0).Item("processado") = False Then
                        If tbRetEvento.Rows(0).Item("offline") = True Then
                            NFCe_ViradaOnOff("off")
                            Return True
                        End If
                    Else
                        'non tem como tratar erros de cancelado
                        If tbRetEvento.Rows(0).Item("CStat") = 135 Then  'Evento Registrado com Sucesso
                            ' Only CStat 135 counts as cancelled and is recorded with type "C";
                            ' other codes are logged to the offline error table and the row is
                            ' still deleted.
                            incluir_nfce_canceladainutilizada_comunicacao(Today, dr.Item("cnpjemissor"), dr.Item("nfcenumero"), dr.Item("nfceserie"), "C", "", 0, tbRetEvento.Rows(0).Item("xmlsatcancela"))
                        Else
                            incluir_nfce_offlineerro(dr.Item("nfcenumero"), dr.Item("nfceserie"), dr.Item("cnpjemissor"), dr.Item("chaveacesso"), "", tbRetEvento.Rows(0).Item("xmotivo"), "nfce_limbo - não cancelada por substituição")
                        End If

                    End If

                ' Reached for rows with an empty command: an "X" row whose consult returned
                ' another CStat or failed without an offline reply, and any unknown tipo. The row
                ' is logged and, since v_comando is empty, kept for the next run.
                Case Else
                    'nao teve autorização para consultar
                    incluir_nfce_offlineerro(dr.Item("nfcenumero"), dr.Item("nfceserie"), dr.Item("cnpjemissor"), dr.Item("chaveacesso"), "", "", "nfce_limbo - não foi possível consultar")

            End Select

            ' Deletion follows every non-empty command, including voids or cancellations that were
            ' only logged as errors.
            If Not v_comando = "" Then
                apagar_registro_nfce_offline_e_limbo("nfce_limbo", dr.Item("codigo"), stNFCe.exibirmensagens)
            End If

            dr = Nothing

        Next

        Return True

    End Function

    ''' <summary>
    ''' Deletes one row by codigo from the named table, opening and closing cnLoja around the
    ''' command. Returns True in every case; a failure shows through erro_comum only when
    ''' wl_mensagem is set.
    ''' </summary>
    Function apagar_registro_nfce_offline_e_limbo(ByVal wc_tabela As String, ByVal wn_codigo As Integer, ByVal wl_mensagem As Boolean) As Boolean
        Dim cmDeletar As New SqlCommand
        cmDeletar.Connection = cnLoja
        ' The table name is bracket-quoted with any ] doubled, the T-SQL escape inside a bracketed
        ' identifier; the callers here pass only nfce_offline and nfce_limbo.
        cmDeletar.CommandText = "delete from [" & Replace(wc_tabela, "]", "]]") & "] where codigo=@pcodigo"
        cmDeletar.Parameters.Add("pcodigo", SqlDbType.Int)
        cmDeletar.Parameters("pcodigo").Value = wn_codigo

        Try
            abrir_cnSQL(cnLoja)
            cmDeletar.ExecuteNonQuery()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)
            If wl_mensagem Then
                erro_comum(Err.Description)
            End If
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Builds the INI for one cancellation-by-substitution event: a single [EVENTO001] in lot 1,
    ''' authored by the current UF and CNPJ, timestamped now, carrying the cancelled key, its
    ''' authorization protocol, a fixed justification and, in chNFeRef, the key of the replacing
    ''' note.
    ''' </summary>
    Function criar_ini_envento_cs(ByVal wc_chaveacesso As String, ByVal wc_protocolo As String, ByVal wc_chaveref As String) As String
        Dim ch_IniEvento As String = ""
        Dim wc_hoje As String = Date.Now.ToString("dd/MM/yyyy HH:mm:ss")
        criar_linha_nfeini(ch_IniEvento, "[EVENTO]")
        criar_linha_nfeini(ch_IniEvento, "idLote", 1)
        criar_linha_nfeini(ch_IniEvento, "", "")

        criar_linha_nfeini(ch_IniEvento, "[EVENTO001]")
        criar_linha_nfeini(ch_IniEvento, "cOrgaoAutor", stNFCe.ibgeUF)
        criar_linha_nfeini(ch_IniEvento, "CNPJ", stNFCe.cnpj)
        criar_linha_nfeini(ch_IniEvento, "chNFe", wc_chaveacesso)
        criar_linha_nfeini(ch_IniEvento, "dhEvento", wc_hoje)
        criar_linha_nfeini(ch_IniEvento, "tpEvento", "110112")
        criar_linha_nfeini(ch_IniEvento, "verAplic", "1.00")
        criar_linha_nfeini(ch_IniEvento, "nProt", wc_protocolo)
        criar_linha_nfeini(ch_IniEvento, "xJust", "NFC-E SUBSTITUIDA POR NFC-E EMITIDA OFFLINE")
        criar_linha_nfeini(ch_IniEvento, "chNFeRef", wc_chaveref)

        Return ch_IniEvento

    End Function

    ''' <summary>
    ''' Decides whether the IBS/CBS groups are written. Only regime 3 can return True: fase 1
    ''' always, fase 0 once the current year reaches the year written in the code, and -1 or any
    ''' other fase never.
    ''' </summary>
    Function ativar_reforma(ByVal wn_fase As Integer, ByVal wn_regime As Integer) As Boolean
        Dim wl_ativou_reforma As Boolean = False

        Dim wn_anoreforma As Integer = Today.Year

        If wn_regime = 3 Then 'regime normal

            Select Case wn_fase
                Case -1
                    'opção no banco -1 com virgem que não foi definido se tem que ativar immediatamente
                Case 0
                    If wn_anoreforma >= 2026 Then wl_ativou_reforma = True
                Case 1
                    wl_ativou_reforma = True
            End Select

        End If

        Return wl_ativou_reforma

    End Function


End Module
End Namespace
