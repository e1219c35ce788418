' Loads the cash-movement form's lookup data and runs the checks that must pass before a sales
' movement can be corrected: its payment, salesperson, date, cash-register transfer or
' cancellation. On load the form builds the yes/no status table, sets the period to today, fills
' the lookup tables and only then loads the movements. Each validation reads the focused or marked
' rows of tbMovimento and rejects local cases with a message. It then asks the back office for
' permission, through WebServiceLocal when wc_tipoacesso is "D" or otherwise through a SOAP client
' aimed at wc_cnWeb. A False return means the caller must not go on, and grava_chave_cancelamento
' saves cancellation data in a transaction on cnLoja.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Public Class frmMovimentoFinanceiro
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmMovimentoFinanceiro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the VELMEREX user sees the NFCe link button.
        If stUsuario.descricao = "VELMEREX" Then
            cmdVincularNFCeVelmerex.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            cmdVincularNFCeVelmerex.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        'carga inicial
        criar_tabela_statusgeral()
        ' Both period bounds start at today, so the first filtrar_movimento call shows only
        ' today's movements until cmdFiltrar replaces them.
        wd_inicio = Today
        wd_final = Today
        DsCaixa.venda_cabec.Rows.Clear()

        ' If the lookups fail the form is disposed and Load exits, so filtrar_movimento never runs
        ' without its lookup tables.
        If carrega_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        filtrar_movimento() 'método que carrega os dados conforme as datas

    End Sub

    ''' <summary>
    ''' Can be called more than once: the first call defines the two columns and later calls only
    ''' clear the rows. Either way the table ends with exactly two rows, code 0 "NÃO" and code 1
    ''' "SIM", and always returns True.
    ''' </summary>
    Public Function criar_tabela_statusgeral() As Boolean

        'prepara uma tabela com opções de filtros de STATUS

        If tbStatusGeral.Columns.Count = 0 Then
            tbStatusGeral.Columns.Add("codigo", GetType(Integer))
            tbStatusGeral.Columns.Add("descricao", GetType(String))
        Else
            tbStatusGeral.Rows.Clear()
        End If


        ' Rows are addressed by index 0 and 1, which holds only because every row was removed just
        ' above.
        tbStatusGeral.Rows.Add()
        tbStatusGeral.Rows(0)("codigo") = 0
        tbStatusGeral.Rows(0)("descricao") = "NÃO"

        tbStatusGeral.Rows.Add()
        tbStatusGeral.Rows(1)("codigo") = 1
        tbStatusGeral.Rows(1)("descricao") = "SIM"

        StatusgeralBindingSource.DataSource = tbStatusGeral

        Return True
    End Function


    ''' <summary>
    ''' Returns False when any of the four lookups comes back empty or when loading throws. In both
    ''' cases the waiting indicator is closed and an error is shown, and the caller disposes the
    ''' form.
    ''' </summary>
    Public Function carrega_tabelas_locais() As Boolean

        ' Clearing the current instances empties whatever the binding sources still point to
        ' before the variables are replaced by the newly loaded tables.
        tbVendedor.Rows.Clear()
        tbVendaTipo.Rows.Clear()
        tbVendaMovimento.Rows.Clear()
        tbLoja.Rows.Clear()

        Try


            Rotinas.exibir_aguardando()
            tbVendedor = carrega_cadastro_padrao("vendedor", "codigo", "")
            tbVendaTipo = carrega_cadastro_padrao("venda_tipo", "codigo", "")
            tbVendaMovimento = carrega_cadastro_padrao("venda_movimento", "codigo", "")
            ' The store table is loaded with an explicit field and key, unlike the other three,
            ' and is not bound to a binding source here.
            tbLoja = carrega_cadastro_padrao_campos("loja", "qtddiasmovimentocaixa", "chave", "")

            Rotinas.fechar_aguardando()

            ' VB's Or evaluates all four checks, and any single empty table fails the whole load.
            If tb_Vazia(tbVendedor) Or tb_Vazia(tbVendaTipo) Or tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbLoja) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If


            VendedorBindingSource.DataSource = tbVendedor
            VendatipoBindingSource.DataSource = tbVendaTipo
            VendamovimentoBindingSource.DataSource = tbVendaMovimento

            Return True

        Catch ex As Exception
            ' Closed here too, so an exception while loading never leaves the waiting indicator
            ' open.
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Asks the back office whether employee import is released for client wn_wregcliente. The
    ''' result starts as False, and exceptions on either path are swallowed, so an unreachable
    ''' server gives the same answer as "not released".
    ''' </summary>
    Public Function libera_imp_funcionarios() As Boolean
        libera_imp_funcionarios = False

        exibir_aguardando()


        If wc_tipoacesso = "D" Then
            Try

                libera_imp_funcionarios = WebServiceLocal.frmVerificarLiberacaoImpFuncionario(wn_wregcliente)

            Catch ex As Exception
            End Try

        Else
            Try
                Dim wslordanor As New webLordaNor.ServiceNVSoapClient

                Try
                    wslordanor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    libera_imp_funcionarios = wslordanor.frmVerificarLiberacaoImpFuncionario(wn_wregcliente)
                Finally
                    ' Abort in Finally tears down the client channel both after a successful call
                    ' and when the call throws. The same pattern closes every SOAP call in this
                    ' class.
                    wslordanor.Abort()
                End Try
            Catch ex As Exception
            End Try
        End If

        fechar_aguardando()

    End Function

    ''' <summary>
    ''' Stores the cancellation access key and XML on the venda_cabec row whose codigo matches. It
    ''' returns False if the connection or transaction cannot be started, or if the update throws,
    ''' in which case the transaction is rolled back. The affected row count is not checked, so a
    ''' codigo with no row still returns True.
    ''' </summary>
    Public Function grava_chave_cancelamento(ByVal wc_chaveacessocancela As String, ByVal wc_xmlsatcancela As String, ByVal wn_codigovenda As Integer) As Boolean
        'este método recebe os dados da NFCe cancelado e persiste na base de dados

        Dim CmdUpdate As New SqlCommand

        CmdUpdate.Connection = cnLoja

        CmdUpdate.CommandText = "update venda_cabec set sat_chaveacessocancela=@psat_chaveacessocancela," & _
                "xmlsatcancela=@pxmlsatcancela where codigo=@pcodigo"

        CmdUpdate.Parameters.Add("psat_chaveacessocancela", SqlDbType.VarChar)
        CmdUpdate.Parameters.Add("pxmlsatcancela", SqlDbType.VarChar)
        CmdUpdate.Parameters.Add("pcodigo", SqlDbType.Int)

        CmdUpdate.Parameters("psat_chaveacessocancela").Value = wc_chaveacessocancela
        CmdUpdate.Parameters("pxmlsatcancela").Value = wc_xmlsatcancela
        CmdUpdate.Parameters("pcodigo").Value = wn_codigovenda

        Dim myTransaction As SqlTransaction
        Try
            ' The connection is opened per call, and every exit path after this point closes it
            ' through fechar_cn.
            abrir_cnSQL(cnLoja)
            myTransaction = cnLoja.BeginTransaction
            CmdUpdate.Transaction = myTransaction

        Catch ex As Exception

            fechar_cn(cnLoja)
            Return False
        End Try
        Try

            CmdUpdate.ExecuteNonQuery()
            myTransaction.Commit()
            fechar_cn(cnLoja)

            Return True
        Catch ex As Exception
            myTransaction.Rollback()
            fechar_cn(cnLoja)
            Return False
        End Try

    End Function


    Public Function validacao_corrigir_pagamento() As Boolean
        Dim wn_conciliado As Boolean = False
        Dim wn_liberado As Boolean = False
        Dim wd_data As Date
        Dim wn_retorno_servidor As Boolean = True
        Dim wn_chaveretaguarda As Integer
        Dim wn_vendatipo As Integer
        Dim tbretorno As DataTable = New DataTable


        ' Reset first so a True from an earlier correction never carries over. It is set again
        ' only when the user confirms correcting an entry already reconciled.
        stOperacoesCaixa.lancamentoconciliado = False

        'não pode corrigir pagamento no cheque pré
        With tbMovimento.Rows(wn_linhadev(GridView1))

            ' Sale type 6 is blocked only when the row's movement maps to IDmovimento "FF" in
            ' tbVendaMovimento. Other type 6 rows continue to the later checks.
            If .Item("cod_vendatipo") = 6 Then
                Dim wc_VM As String = find_dataset(tbVendaMovimento, "codigo", "IDmovimento", .Item("cod_vendamovimento"))
                If wc_VM = "FF" Then
                    mensagem("Atenção!", "Este tipo de lançamento não pode ter o pagamento alterado.")
                    Return False

                End If


            End If


            If .Item("valemercadoria") = True Then
                mensagem("Atenção!", "Este tipo de lançamento não pode ter o pagamento alterado.")
                Return False
            End If

            'não pode corrigir pagamento se foi concedido desconto de forma de pagamento
            If .Item("descontoforma") = True Then
                mensagem("Atenção!", "Foi concedido desconto de forma de pagamento, não pode ser alterado.")
                Return False
            End If

            'não pode corrigir pagamento se não foi transmitido
            If .Item("chaveretaguarda") = 0 Then
                mensagem("Atenção!", "Esta operação ainda não foi transmitida para retaguarda. " & _
                         "Para fazer a correção faça a comunicação.")
                Return False
            End If

            ' The values the server needs are copied out of the focused row before the remote
            ' call, so the grid row is not read again afterwards.
            wn_vendatipo = .Item("cod_vendatipo")
            wn_chaveretaguarda = .Item("chaveretaguarda")
            wd_data = .Item("data")
        End With

        Rotinas.exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try


                ' The server answers with a table, and only its first row is read below.
                tbretorno = WebServiceLocal.liberar_alteracao_restricao_dinheiro(wn_wregcliente, stLoja.codigo, wd_data, wn_chaveretaguarda, wn_vendatipo)

            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        Else
            Try
                Dim wslordanor As New webLordaNor.ServiceNVSoapClient

                Try
                    wslordanor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    tbretorno = wslordanor.liberar_alteracao_restricao_dinheiro(wn_wregcliente, stLoja.codigo, wd_data, wn_chaveretaguarda, wn_vendatipo)
                Finally
                    wslordanor.Abort()
                End Try
            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        ' A communication failure is reported before the content is inspected. "Erro ao validar
        ' opção" therefore appears only when the call succeeded but returned no rows.
        If wn_retorno_servidor = False Then
            erro_comum("Não foi possível acessar o servidor.")
            Return False
        End If

        If tb_Vazia(tbretorno) Then
            erro_comum("Erro ao validar opção.")
            Return False
        End If

        wn_conciliado = tbretorno.Rows(0).Item("conciliado")
        wn_liberado = tbretorno.Rows(0).Item("liberado")
        ' Stored before the liberado check, so stEscolherForma.permitecorrecaodinheiro is updated
        ' even when the change is then refused.
        stEscolherForma.permitecorrecaodinheiro = tbretorno.Rows(0).Item("permitetrocadinheiro")

        If wn_liberado = False Then
            mensagem("Atenção!", "Alteração não autorizada pela retaguarda.")
            Return False
        End If

        ' Example: with liberado True and conciliado True, declining the prompt returns False.
        ' Confirming returns True with lancamentoconciliado set, which later steps can read.
        If wn_conciliado = True Then
            If confirma("Atenção!", "Este lançamento já foi CONCILIADO na Retaguarda. Deseja corrigir o lançamento na loja ?") Then
                stOperacoesCaixa.lancamentoconciliado = True
            Else
                Return False
            End If
        End If


        Return True
    End Function

    ''' <summary>
    ''' Checks only the focused row, and the server is given just the client, store and that row's
    ''' date.
    ''' </summary>
    Public Function validacao_corrigir_vendedor() As Boolean
        Dim wn_liberado As Boolean = False
        Dim wd_data As Date
        Dim wn_retorno_servidor As Boolean = True

        'não pode corrigir vendedor se não usa vendedor
        With tbMovimento.Rows(wn_linhadev(GridView1))

            ' Sale types 0 to 3 may change salesperson, and 4 and above are rejected before any
            ' server call.
            If .Item("cod_vendatipo") >= 4 Then
                mensagem("Atenção!", "Esta operação não utiliza vendedor.")
                Return False
            End If

            'não pode corrigir pagamento se não foi transmitido
            If .Item("chaveretaguarda") = 0 Then
                mensagem("Atenção!", "Esta operação ainda não foi transmitida para retaguarda. " & _
                         "Para fazer a correção faça a comunicação.")
                Return False
            End If

            wd_data = .Item("data")

        End With


        Rotinas.exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try

                wn_liberado = WebServiceLocal.liberar_alteracao(wn_wregcliente, stLoja.codigo, wd_data)

            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        Else
            Try
                Dim wslordanor As New webLordaNor.ServiceNVSoapClient

                Try
                    wslordanor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    wn_liberado = wslordanor.liberar_alteracao(wn_wregcliente, stLoja.codigo, wd_data)
                Finally
                    wslordanor.Abort()
                End Try
            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        If wn_retorno_servidor = False Then
            erro_comum("Não foi possível acessar o servidor.")
            Return False
        End If

        If wn_liberado = False Then
            mensagem("Atenção!", "Alteração não autorizada pela retaguarda.")
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Unlike the payment and salesperson checks, this looks at every row ticked in "marcar", not
    ''' only the focused one. The server must authorize the earliest of their dates.
    ''' </summary>
    Public Function validacao_corrigir_data() As Boolean
        'rotina que valida se os dados podem ser alterado
        Dim wn_liberado As Boolean = False
        Dim wd_data As Date
        Dim wn_dataminima As Date = Today
        Dim wn_marcados As Integer = 0
        Dim wn_retorno_servidor As Boolean = True

        If Rotinas.linha_valida(GridView1) = False Then
            Return False
        End If
        ' Commits a pending cell edit so a checkbox ticked just before the click is already in
        ' tbMovimento when the loop reads it.
        VendacabecBindingSource.EndEdit()
        GridView1.PostEditor()

        For Each drMovimento As DataRow In tbMovimento.Rows
            ' One marked row that was never transmitted aborts the whole batch, even if other
            ' marked rows are valid.
            If drMovimento.Item("chaveretaguarda") = 0 And drMovimento.Item("marcar") = True Then
                mensagem("Atenção!", "Lançamentos sem número de controle da RETAGUARDA não podem ser corrigidos.")
                Return False
            End If

            If drMovimento.Item("marcar") = True Then

                wn_marcados += 1

                ' The minimum starts at today, so future dates never raise it. Example: rows
                ' marked three days and one day ago send the date three days ago. Authorizing that
                ' earliest date stands for the whole selection.
                If drMovimento.Item("data") < wn_dataminima Then
                    wn_dataminima = drMovimento.Item("data")
                End If

            End If
        Next

        If wn_marcados = 0 Then
            mensagem("Atenção!", "Não existem lançamentos marcados para correção.")
            Return False
        End If
        wd_data = wn_dataminima

        Rotinas.exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try

                wn_liberado = WebServiceLocal.liberar_corrigirdata(wn_wregcliente, stLoja.codigo, wd_data)

            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        Else

            Try
                Dim wslordanor As New webLordaNor.ServiceNVSoapClient

                Try
                    wslordanor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    wn_liberado = wslordanor.liberar_corrigirdata(wn_wregcliente, stLoja.codigo, wd_data)
                Finally
                    wslordanor.Abort()
                End Try
            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        If wn_retorno_servidor = False Then
            erro_comum("Não foi possível acessar o servidor.")
            Return False
        End If


        If wn_liberado = False Then
            ' The refusal message names the date that was sent, which is the earliest marked one.
            mensagem("Atenção!", "Alteração não autorizada pela retaguarda. Data de lançamento " & format_data(wd_data) & " não autorizada.")
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Same marked-row scan and earliest-date rule as validacao_corrigir_data, but permission is
    ''' asked through liberar_transferircaixa.
    ''' </summary>
    Public Function validacao_transferir_de_caixa() As Boolean
        'rotina que valida se os dados podem ser alterado
        Dim wn_liberado As Boolean = False
        Dim wd_data As Date
        Dim wn_dataminima As Date = Today
        Dim wn_marcados As Integer = 0
        Dim wn_retorno_servidor As Boolean = True

        If Rotinas.linha_valida(GridView1) = False Then
            Return False
        End If
        VendacabecBindingSource.EndEdit()
        GridView1.PostEditor()

        For Each drMovimento As DataRow In tbMovimento.Rows

            ' A marked row without chaveretaguarda stops the transfer before any server call.
            If drMovimento.Item("chaveretaguarda") = 0 And drMovimento.Item("marcar") = True Then
                mensagem("Atenção!", "Lançamentos sem número de controle da RETAGUARDA não podem ser corrigidos.")
                Return False
            End If

            If drMovimento.Item("marcar") = True Then

                wn_marcados += 1

                If drMovimento.Item("data") < wn_dataminima Then
                    wn_dataminima = drMovimento.Item("data")
                End If

            End If
        Next

        If wn_marcados = 0 Then
            mensagem("Atenção!", "Não existem lançamentos marcados para correção.")
            Return False
        End If
        wd_data = wn_dataminima

        Rotinas.exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try

                wn_liberado = WebServiceLocal.liberar_transferircaixa(wn_wregcliente, stLoja.codigo, wd_data)

            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        Else
            Try
                Dim wslordanor As New webLordaNor.ServiceNVSoapClient

                Try
                    wslordanor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    wn_liberado = wslordanor.liberar_transferircaixa(wn_wregcliente, stLoja.codigo, wd_data)
                Finally
                    wslordanor.Abort()
                End Try
            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        If wn_retorno_servidor = False Then
            erro_comum("Não foi possível acessar o servidor.")
            Return False
        End If


        If wn_liberado = False Then
            ' The date shown is the earliest marked date, the only one the server evaluated.
            mensagem("Atenção!", "Transferência não autorizada pela retaguarda. Data de lançamento " & format_data(wd_data) & " não autorizada.")
            Return False
        End If


        Return True
    End Function


    Public Function marca_datatable_conforme_datagrid() As Boolean
        Dim wn_linha As Integer
        Dim wn_marcado As Boolean

        'marca datatable conforme as linhas do datagrid
        For wn_linha = 0 To GridView1.RowCount - 1
            wn_marcado = GridView1.GetRowCellValue(wn_linha, "marcar")

        Next

        Return True
    End Function

    ''' <summary>
    ''' Validates cancelling the focused row: it must not already be cancelled, a detailed NFCe must
    ''' be cancelled from the station that issued it, and the back office must authorize the row's
    ''' date.
    ''' </summary>
    Public Function validacao_cancelar_operacao() As Boolean
        'rotina que valida se os dados podem ser alterado
        Dim wn_liberado As Boolean = False
        Dim wd_data As Date
        Dim wn_retorno_servidor As Boolean = True

        If Rotinas.linha_valida(GridView1) = False Then
            Return False
        End If

        With tbMovimento.Rows(wn_linhadev(GridView1))

            ' Status 3 is the case the message reports as already cancelled.
            If .Item("cod_status") = 3 Then
                mensagem("Atenção!", "O lançamento marcado já foi cancelado.")
                Return False
            End If

            ' The issuer check applies only when detailed NFCe is enabled and the row carries an
            ' access key. Rows without a key skip straight to the server check.
            If stNFCe.NFCeDetalhada Then
                'somente cancela com mesmo cnpj emitente ou CNPJ do Velmerex
                If Trim(.Item("sat_chaveacesso")) <> "" Then
                    Dim wn_cnpjemitente As String = ""
                    ' A DBNull or blank cnpjemissor is left as an empty string for the comparison
                    ' below.
                    If IsDBNull(.Item("cnpjemissor")) = False Then
                        If Trim(.Item("cnpjemissor")) <> "" Then
                            wn_cnpjemitente = Trim(.Item("cnpjemissor"))
                        End If

                    End If

                    If wn_cnpjemitente <> stNFCe.cnpj Then
                        ' When the issuer CNPJ differs from this station's, the station registered
                        ' for that CNPJ is looked up and named in the message, and the
                        ' cancellation stops here.
                        Dim wc_caixaestacao As String = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(wn_cnpjemitente)
                        mensagem("Atenção!", "O cancelameto deve ser feito a partir do caixa: " & wc_caixaestacao & ".")

                        Return False
                    End If

                End If

            End If


            ' Only the row's date goes to liberar_cancelamento, which decides whether that day may
            ' still be cancelled.
            wd_data = .Item("data")
        End With


        Rotinas.exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try

                wn_liberado = WebServiceLocal.liberar_cancelamento(wn_wregcliente, stLoja.codigo, wd_data)

            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        Else
            Try
                Dim wslordanor As New webLordaNor.ServiceNVSoapClient

                Try
                    wslordanor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    wn_liberado = wslordanor.liberar_cancelamento(wn_wregcliente, stLoja.codigo, wd_data)
                Finally
                    wslordanor.Abort()
                End Try
            Catch ex As Exception
                wn_retorno_servidor = False
            End Try
        End If
        Rotinas.fechar_aguardando()

        If wn_retorno_servidor = False Then
            erro_comum("Não foi possível acessar o servidor.")
            Return False
        End If


        If wn_liberado = False Then

            mensagem("Atenção!", "Cancelamento não autorizado pela retaguarda.")
            Return False
        End If

        Return True
    End Function

    Private Sub cmdFiltrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdFiltrar.ItemClick
        'rotinas que pega o periodo que o usuario que filtrar
        stPeriodo.confirma = False
        frmPegaData.ShowDialog()
        If stPeriodo.confirma = False Then
            Exit Sub
        End If

        wd_inicio = stPeriodo.inicio
        wd_final = stPeriodo.final

        filtrar_movimento() 'filtrar

    End Sub

End Class
End Namespace
