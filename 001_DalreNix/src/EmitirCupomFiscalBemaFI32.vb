' Builds a local DataSet with the tables itens, formas and fecha, fills it from the incoming
' coupon data, then drives the BemaFI32Class printer calls in a fixed order: open, one sale per
' item row, subtotal, total, one payment per forma row, and close from fecha row 0. After every
' call, ComandoExecutado checks the return code and then the printer status, showing any error
' through Rotinas.erro_comum. The first failed check makes emissao_cupom return False, so no later
' call runs. For some store settings the data is only written to XML and the printer is never
' used.
Imports System.Data.OleDb
Namespace DalreNix
Module EmitirCupomFiscalBemaFI32

    '*****************************************************************************************
    'Emíssão do Cupom Fiscal para o ECF Bematech FI32
    '*****************************************************************************************
    Public Function emissao_cupom(ByVal dsCupom As DataSet) As Boolean

        Dim Retorno As Integer = 0

        ' cria um dataset aqui, para substituir o legado
        Dim ds As New DataSet

        ' cria as tabelas
        Rotinas.criar_tabela("itens", ds, True)
        Rotinas.criar_tabela("formas", ds, True)
        Rotinas.criar_tabela("fecha", ds, True)

        ' cria as colunas usadas nessa procedure
        ds.Tables("itens").Columns.Add("codigo", GetType(String))
        ds.Tables("itens").Columns.Add("descricao", GetType(String))
        ds.Tables("itens").Columns.Add("aliquota", GetType(String))
        ds.Tables("itens").Columns.Add("qtd", GetType(Integer))
        ds.Tables("itens").Columns.Add("vlbruto", GetType(Single))
        ds.Tables("itens").Columns.Add("desconto", GetType(Single))
        ds.Tables("itens").Columns.Add("vlliquido", GetType(Single))
        ds.Tables("itens").Columns.Add("vltotal", GetType(Single))
        ' The printer calls read only the _c string columns (qtd_c, vlbruto_c, desconto_c), not
        ' the numeric ones. If one is left DBNull, CStr throws and the Catch returns False.
        ds.Tables("itens").Columns.Add("qtd_c", GetType(String))
        ds.Tables("itens").Columns.Add("vlbruto_c", GetType(String))
        ds.Tables("itens").Columns.Add("desconto_c", GetType(String))
        ds.Tables("itens").Columns.Add("vlliquido_c", GetType(String))
        ds.Tables("itens").Columns.Add("vltotal_c", GetType(String))
        ds.Tables("itens").Columns.Add("ncm", GetType(String))
        ds.Tables("itens").Columns.Add("unidade", GetType(String))
        ds.Tables("itens").Columns.Add("cod_regimeentrada", GetType(Integer))
        ds.Tables("itens").Columns.Add("descontototal", GetType(Single))
        ds.Tables("itens").Columns.Add("descontototal_c", GetType(String))

        ' Only descricao, valor_c, parcelas_c and mensagem are read in this function.
        ds.Tables("formas").Columns.Add("descricao", GetType(String))
        ds.Tables("formas").Columns.Add("valor", GetType(Single))
        ds.Tables("formas").Columns.Add("parcelas", GetType(Integer))
        ds.Tables("formas").Columns.Add("mensagem", GetType(String))
        ds.Tables("formas").Columns.Add("valor_c", GetType(String))
        ds.Tables("formas").Columns.Add("parcelas_c", GetType(String))
        ds.Tables("formas").Columns.Add("codigoforma", GetType(String))

        ' Only forma and ibpt are read, and only from row 0. An empty table throws inside the Try
        ' and returns False.
        ds.Tables("fecha").Columns.Add("forma", GetType(String))
        ds.Tables("fecha").Columns.Add("desconto", GetType(String))
        ds.Tables("fecha").Columns.Add("total", GetType(String))
        ds.Tables("fecha").Columns.Add("ibpt", GetType(String))
        ds.Tables("fecha").Columns.Add("valoribpt", GetType(String))

        ' The header name is still read straight from dsCupom's cupom_cabec row 0 when the coupon
        ' is opened.
        OutrasFuncoes.carregar_dsECF(dsCupom, ds)

        ' diretorio_raiz 9 goes straight to printing. Otherwise, a wc_diretorioraiz starting with
        ' "02", or diretorio_raiz 2, writes the XML file and returns False. For example,
        ' diretorio_raiz 5 with wc_diretorioraiz "01..." falls through to printing.
        If VariaveisPublicas.stLoja.diretorio_raiz = 9 Then
        Else
            If Mid(VariaveisPublicas.wc_diretorioraiz, 1, 2) = "02" Then
                ds.WriteXml("c:\LordaNorLoja\CupomFiscal.xml")
                Return False
            ElseIf VariaveisPublicas.stLoja.diretorio_raiz = 2 Then
                ds.WriteXml("c:\LordaNorLoja\CupomFiscal.xml")
                Return False
            End If
        End If

        Try

            ' inicio do cupom
            Retorno = BemaFI32Class.Bematech_FI_AbreCupomMFD(VariaveisPublicas.stCupomFiscal.cpf, CStr(dsCupom.Tables("cupom_cabec").Rows(0).Item("nome")), "")

            ' Every step is checked this way, so a failed step stops the sequence there and
            ' returns False.
            If Not ComandoExecutado(Retorno, "ABERTURA DO CUPOM") Then Return False

            ' venda de produtos
            For i As Integer = 0 To ds.Tables("itens").Rows.Count - 1

                With ds.Tables("itens").Rows(i)

                    ' The literals "I", 2 and "$" are passed unchanged for every item.
                    Retorno = BemaFI32Class.Bematech_FI_VendeItem(CStr(.Item("codigo")), CStr(.Item("descricao")),
                                      CStr(.Item("aliquota")), "I", CStr(.Item("qtd_c")), 2,
                                                CStr(.Item("vlbruto_c")), "$", CStr(.Item("desconto_c")))

                    If Not ComandoExecutado(Retorno, "VENDA DO ITEM") Then Return False

                End With

            Next

            ' Subtotal and total run only after all items are sold and before any payment is sent.
            Retorno = BemaFI32Class.Bematech_FI_SubTotalizaCupomMFD()
            If Not ComandoExecutado(Retorno, "SUBTOTAL") Then Return False

            Retorno = BemaFI32Class.Bematech_FI_TotalizaCupomMFD()
            If Not ComandoExecutado(Retorno, "TOTAL") Then Return False

            ' formas de pagamento
            For i As Integer = 0 To ds.Tables("formas").Rows.Count - 1
                With ds.Tables("formas").Rows(i)

                    ' With no forma rows, no payment call is made and closing is still attempted.
                    Retorno = BemaFI32Class.Bematech_FI_EfetuaFormaPagamentoMFD(CStr(.Item("descricao")),
                                            CStr(.Item("valor_c")), CStr(.Item("parcelas_c")), CStr(.Item("mensagem")))

                    ' Adding descricao to the message tells the user which payment form failed.
                    If Not ComandoExecutado(Retorno, "FORMA DE PAGAMENTO " & .Item("descricao")) Then Return False

                End With
            Next

            With ds.Tables("fecha").Rows(0)

                Retorno = BemaFI32Class.Bematech_FI_FechaCupomResumido(CStr(.Item("forma")),
                            CStr(.Item("ibpt")))

                If Not ComandoExecutado(Retorno, "FECHAMENTO DO CUPOM") Then Return False

            End With

        Catch ex As Exception
            ' Inside a Catch, Err.Description holds the caught exception's message.
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Returns True only when RetFuncao is 1 or -27 and the status query then gives Estado 6, Erro
    ''' 0 and Retorno 0. For example, RetFuncao 0 shows the communication message and returns False,
    ''' and RetFuncao -5 shows "Erro: -5" and returns False.
    ''' </summary>
    Public Function ComandoExecutado(ByVal RetFuncao As Integer, ByVal wc_localerro As String) As Boolean

        ' These start at 0 and are only read after the status call.
        Dim Estado As Integer, Erro As Integer, Retorno As Integer
        Dim Msg As String = ""
        Dim bRet As Boolean = False

        ' Codes 1 and -27 do nothing here, so they fall through to the status query.
        Select Case RetFuncao
            Case 1, -27
            Case 0
                Rotinas.erro_comum("Erro de comunicação com a impressora!" & vbCrLf & wc_localerro)
                ' Jumping to Saida1 keeps bRet at False.
                GoTo Saida1
            Case Else
                Rotinas.erro_comum("Erro na execução do comando!" & Chr(10) & "Erro: " & Str(RetFuncao) & vbCrLf & wc_localerro)
                GoTo Saida1
        End Select

        ' The status call's own return value overwrites RetFuncao and is not checked afterwards.
        RetFuncao = BemaFI32Class.Bematech_FI_RetornoImpressora(Estado, Erro, Retorno)

        ' An error is reported when Estado is not 6 or when Erro or Retorno is nonzero; only
        ' Estado 6 with Erro and Retorno both 0 counts as success.
        If (Estado <> 6) Or (Erro <> 0) Or (Retorno <> 0) Then

            ' Erro is tested from the highest bit down, and only the highest set bit picks the
            ' message. For example, Erro 192 (128+64) gives only the end-of-paper text. The
            ' reduced Erro is not used again.
            If Erro >= 128 Then
                Erro = Erro - 128
                Msg = "Fim de papel. Por favor troque a bobina"
            ElseIf Erro >= 64 Then
                Erro = Erro - 64
                Msg = "Pouco Papel"
            ElseIf Erro >= 32 Then
                Erro = Erro - 32
                Msg = "Erro no relógio"
            ElseIf Erro >= 16 Then
                Erro = Erro - 16
                Msg = "Impressora em erro"
            ElseIf Erro >= 8 Then
                Erro = Erro - 8
                Msg = "O primeiro dado do comando não foi ESC"
            ElseIf Erro >= 4 Then
                Erro = Erro - 4
                Msg = "Comando inexistente"
            ElseIf Erro >= 2 Then
                Erro = Erro - 2
                Msg = "Cupom fiscal aberto"
            ElseIf Erro >= 1 Then
                Erro = Erro - 1
                Msg = "Número de parâmetro inválido no comando"
            End If

            ' Retorno is decoded the same way, and any nonzero Retorno replaces the Erro message.
            ' For example, Erro 1 with Retorno 16 shows only "Alíquota não programada". With both
            ' at zero but Estado not 6, Msg stays empty.
            If Retorno >= 128 Then
                Retorno = Retorno - 128
                Msg = "Tipo de parâmetro inválido"
            ElseIf Retorno >= 64 Then
                Retorno = Retorno - 64
                Msg = "Memória fiscal da impressora está lotada"
            ElseIf Retorno >= 32 Then
                Retorno = Retorno - 32
                Msg = "Erro na impressora"
            ElseIf Retorno >= 16 Then
                Retorno = Retorno - 16
                Msg = "Alíquota não programada"
            ElseIf Retorno >= 8 Then
                Retorno = Retorno - 8
                Msg = "Capacidade de alíquotas lotada"
            ElseIf Retorno >= 4 Then
                Retorno = Retorno - 4
                Msg = "Cancelamento do cupom não permitido"
            ElseIf Retorno >= 2 Then
                Retorno = Retorno - 2
                Msg = "Impressora não está lacrada"
            ElseIf Retorno >= 1 Then
                Retorno = Retorno - 1
                Msg = "Comando não executado"
            End If

            ' Only wc_localerro is shown after an empty Msg.
            Rotinas.erro_comum(Msg & vbCrLf & wc_localerro)

        Else

            bRet = True

        End If

' Every path in this function ends here, returning bRet.
Saida1:
        Return bRet

    End Function

End Module
End Namespace
