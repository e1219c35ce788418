' Closes the open cash register of this station. On load it reads the register, its user and the
' 'FC' movement, and sums the cash taken in finalized sales of that register. When that sum is
' positive, the operator must split it between calMatriz and calLoja. Confirming marks the
' register closed and queues it. A nonzero calMatriz amount also becomes a negative sale with one
' payment line, which is queued too, all inside one transaction that relies on the tables filled
' at load time.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmFechaCaixa
    ''' <summary>
    ''' Holds the register to close; every later step reads its first row (codigo, dtabre, hrabre,
    ''' estacao, cod_usuario).
    ''' </summary>
    Dim tbCaixa As New DataTable
    Dim tbUsuario As New DataTable
    Dim tbFundoCaixa As New DataTable
    Dim tbValorFundoCaixa As New DataTable 'GERADO E CORRIGIDO VALOR DO FUNDO DE CAIXA
    Dim tbVendaPagto As New DataTable
    ''' <summary>
    ''' Cash total of the register, summed at load; zero means no split is asked for.
    ''' </summary>
    Dim wn_valorcaixa As Single

    Private Sub frmFechaCaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wn_valorcaixa = 0

        fraFundoCaixa.Visible = False

        ' Any load failure closes the form before the labels below touch row 0 of empty tables.
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If tbFundoCaixa.Rows.Count <> 0 Then
            ' The split panel appears only for a positive cash total; a zero or negative sum
            ' leaves it hidden and skips the check on confirm.
            If wn_valorcaixa <= 0 Then
                fraFundoCaixa.Visible = False
            Else
                fraFundoCaixa.Visible = True
                lblDinheiro.Text = "R$ " & Format(wn_valorcaixa, "n2")

                ' Both amounts start at 0, so the operator must type a split that matches the
                ' total shown.
                calMatriz.Value = 0
                calLoja.Value = 0
            End If
        Else
            fraFundoCaixa.Visible = False
        End If

        ' Row 0 is present here because a successful load rejects an empty tbCaixa.
        lblEstacao.Text = tbCaixa.Rows(0).Item("estacao")
        lblUsuario.Text = tbUsuario.Rows(0).Item("descricao")
        lblData.Text = Format(tbCaixa.Rows(0).Item("dtabre"), "d")
        lblHora.Text = tbCaixa.Rows(0).Item("hrabre")

    End Sub

    ''' <summary>
    ''' Returns True only when the register, its user and the 'FC' movement were all found; errors
    ''' are shown to the user and turned into False.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        tbCaixa.Rows.Clear()
        tbUsuario.Rows.Clear()
        tbFundoCaixa.Rows.Clear()

        Try
            exibir_aguardando()

            'CARREGANDO DADOS
            tbCaixa = caixa_para_fechar(stLoja.estacao)
            ' An empty tbCaixa makes Rows(0) throw here, and the Catch below returns False.
            tbUsuario = carrega_cadastro_padrao_int("usuario", "codigo", tbCaixa.Rows(0).Item("cod_usuario"), "", "")
            tbFundoCaixa = carrega_cadastro_query("select * from venda_movimento where IDmovimento = 'FC'")

            If tbFundoCaixa.Rows.Count <> 0 Then
                ' Sums only payment code 1 of sales with status 2 in this register; isnull makes
                ' an empty set give 0 instead of no value.
                tbValorFundoCaixa = carrega_cadastro_query_int("select isnull(sum(venda_financeiro.valor),0) as valor from venda_cabec inner join venda_financeiro on venda_cabec.codigo=venda_financeiro.cod_venda where venda_cabec.cod_status=2 and venda_financeiro.cod_vendapagto=1 and venda_cabec.cod_caixaloja=@pvalor", tbCaixa.Rows(0).Item("codigo"))

                If tbValorFundoCaixa.Rows.Count <> 0 Then
                    wn_valorcaixa = tbValorFundoCaixa.Rows(0).Item("valor")
                End If

                ' Payment types of group 1; its first row's codigo is used for the payment line of
                ' the matriz sale.
                tbVendaPagto = carrega_cadastro_padrao_int("venda_pagto", "cod_grupo", 1, "codigo", "")
            End If

            fechar_aguardando()

            ' The 'FC' table is checked here too, so a database without that movement cannot close
            ' a register through this form.
            If tb_Vazia(tbCaixa) Or tb_Vazia(tbUsuario) Or tb_Vazia(tbFundoCaixa) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Checks run in order (date, split, user confirmation) before anything is written; each failed
    ''' check leaves the database untouched.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim cod_receber As Integer = 0

        ' Stops a close dated before the opening, since dtfecha below is taken from the machine
        ' clock.
        If Today < tbCaixa.Rows(0).Item("dtabre") Then
            mensagem("Atenção!", "Data do computador é menor que a data da abertura do caixa. Ajuste a data do computador e tente novamente.")
            Exit Sub
        End If

        If tbFundoCaixa.Rows.Count <> 0 And wn_valorcaixa <> 0 Then
            ' Compared as Single: a total of 500 passes with 300 + 200 and fails with 300 + 150.
            If wn_valorcaixa <> CSng(calMatriz.Value + calLoja.Value) Then
                mensagem("Atenção!", "Valores para envio Matriz e Fundo de Caixa diferentes da somatória em dinheiro.")
                Exit Sub
            End If
        End If

        If confirma("Caixa", "Confirma fechamento do caixa ?") = False Then
            Exit Sub
        End If

        Dim ComandoSQL1 As New SqlClient.SqlCommand
        ComandoSQL1.Connection = cnLoja
        ' Status 1 marks the register as closed, stamped with the current date and time.
        ComandoSQL1.CommandText = "update venda_caixa set cod_status=1,dtfecha=@pdtfecha,hrfecha=@phrfecha where codigo=@pcodigo"
        ComandoSQL1.Parameters.Add("pdtfecha", SqlDbType.Date)
        ComandoSQL1.Parameters.Add("phrfecha", SqlDbType.VarChar)
        ComandoSQL1.Parameters.Add("pcodigo", SqlDbType.Int)
        ComandoSQL1.Parameters("pdtfecha").Value = Today
        ComandoSQL1.Parameters("phrfecha").Value = hora_minuto()
        ComandoSQL1.Parameters("pcodigo").Value = tbCaixa.Rows(0).Item("codigo")

        Dim ComandoSQL2 As New SqlClient.SqlCommand
        ComandoSQL2.Connection = cnLoja
        ComandoSQL2.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        ComandoSQL2.Parameters.Add("ptiporegistro", SqlDbType.Int)
        ComandoSQL2.Parameters.Add("pchave", SqlDbType.Int)
        ' Queue type 2 carries the register codigo; type 3 below carries a sale codigo.
        ComandoSQL2.Parameters("ptiporegistro").Value = 2
        ComandoSQL2.Parameters("pchave").Value = tbCaixa.Rows(0).Item("codigo")

        Dim ComandoSQL3 As New SqlClient.SqlCommand
        ComandoSQL3.Connection = cnLoja
        ' Status 2 is the same one the cash sum filters on, so this sale counts as finalized.
        ComandoSQL3.CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0)"
        ComandoSQL3.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        ComandoSQL3.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        ComandoSQL3.Parameters.Add("pcod_usuario", SqlDbType.Int)
        ComandoSQL3.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        ComandoSQL3.Parameters.Add("pcod_pedido", SqlDbType.Int)
        ComandoSQL3.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        ComandoSQL3.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        ComandoSQL3.Parameters.Add("pdata", SqlDbType.Date)
        ComandoSQL3.Parameters.Add("phora", SqlDbType.VarChar)
        ComandoSQL3.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        ComandoSQL3.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        ComandoSQL3.Parameters.Add("pobs", SqlDbType.VarChar)

        Dim ComandoSQL4 As New SqlClient.SqlCommand
        ComandoSQL4.Connection = cnLoja
        ' Runs in the same transaction, so it sees the row just inserted and takes the highest
        ' codigo of this register as the new sale's id.
        ComandoSQL4.CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        ComandoSQL4.Parameters.Add("pcod_caixaloja", SqlDbType.Int)

        Dim ComandoSQL5 As New SqlClient.SqlCommand
        ComandoSQL5.Connection = cnLoja
        ComandoSQL5.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        ComandoSQL5.Parameters.Add("pcod_venda", SqlDbType.Int)
        ComandoSQL5.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        ComandoSQL5.Parameters.Add("pvalor", SqlDbType.Decimal)
        ComandoSQL5.Parameters.Add("pparcelas", SqlDbType.Int)
        ComandoSQL5.Parameters.Add("pNSU", SqlDbType.VarChar)
        ComandoSQL5.Parameters.Add("pTEF", SqlDbType.Bit)
        ComandoSQL5.Parameters.Add("pcodbandeira", SqlDbType.VarChar)

        Dim ComandoSQL6 As New SqlClient.SqlCommand
        ComandoSQL6.Connection = cnLoja
        ComandoSQL6.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        ComandoSQL6.Parameters.Add("ptiporegistro", SqlDbType.Int)
        ComandoSQL6.Parameters.Add("pchave", SqlDbType.Int)
        ComandoSQL6.Parameters("ptiporegistro").Value = 3

        Dim TRANSACAO As SqlClient.SqlTransaction

        ' Opening the connection and starting the transaction are kept apart from the writes, so a
        ' failure here needs no rollback.
        Try
            abrir_cnSQL(cnLoja)

            'Começar a transação
            TRANSACAO = cnLoja.BeginTransaction()
            ComandoSQL1.Transaction = TRANSACAO
            ComandoSQL2.Transaction = TRANSACAO
            ComandoSQL3.Transaction = TRANSACAO
            ComandoSQL4.Transaction = TRANSACAO
            ComandoSQL5.Transaction = TRANSACAO
            ComandoSQL6.Transaction = TRANSACAO
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try
            ComandoSQL1.ExecuteNonQuery()
            ComandoSQL2.ExecuteNonQuery()

            ' Only the matriz portion is written; the calLoja amount is used only in the sum
            ' check.
            If tbFundoCaixa.Rows.Count <> 0 And calMatriz.Value <> 0 Then
                'ENVIO DE DINHEIRO PARA MATRIZ
                ComandoSQL3.Parameters("pcod_vendatipo").Value = tbFundoCaixa.Rows(0).Item("cod_tipo")
                ComandoSQL3.Parameters("pcod_vendamovimento").Value = tbFundoCaixa.Rows(0).Item("codigo")
                ComandoSQL3.Parameters("pcod_usuario").Value = stUsuario.codigo
                ComandoSQL3.Parameters("pcod_vendedor").Value = 0
                ComandoSQL3.Parameters("pcod_pedido").Value = 0
                ComandoSQL3.Parameters("pcod_caixaloja").Value = tbCaixa.Rows(0).Item("codigo")
                ComandoSQL3.Parameters("pcod_estacao").Value = stLoja.estacao
                ComandoSQL3.Parameters("pdata").Value = Today
                ComandoSQL3.Parameters("phora").Value = hora_minuto_segundo()
                ComandoSQL3.Parameters("pvldesconto").Value = 0
                ' The amount sent goes in as negative: calMatriz 300 gives vlliquido -300 and a
                ' payment valor of -300.
                ComandoSQL3.Parameters("pvlliquido").Value = calMatriz.Value * -1
                ComandoSQL3.Parameters("pobs").Value = "LANÇAMENTO AUTOMÁTICO ENVIO DINHEIRO"
                ComandoSQL3.ExecuteNonQuery()

                'CONSULTANDO ID DA VENDA GERADA
                ComandoSQL4.Parameters("pcod_caixaloja").Value = tbCaixa.Rows(0).Item("codigo")
                ' This id links the payment line and the queue entry to the sale just created.
                Dim vendaid As Integer = ComandoSQL4.ExecuteScalar

                ComandoSQL5.Parameters("pcod_venda").Value = vendaid
                ComandoSQL5.Parameters("pcod_vendapagto").Value = tbVendaPagto.Rows(0).Item("codigo")
                ComandoSQL5.Parameters("pvalor").Value = calMatriz.Value * -1
                ComandoSQL5.Parameters("pparcelas").Value = 1
                ComandoSQL5.Parameters("pNSU").Value = ""
                ComandoSQL5.Parameters("pTEF").Value = False
                ComandoSQL5.Parameters("pcodbandeira").Value = ""
                ComandoSQL5.ExecuteNonQuery()

                ComandoSQL6.Parameters("pchave").Value = vendaid
                ComandoSQL6.ExecuteNonQuery()
            End If

            ' Register update, queue entries and the matriz sale are committed together or not at
            ' all.
            TRANSACAO.Commit()
            fechar_cn(cnLoja)
            stLoja.caixaaberto = False

            ' Updates the status text on the main form without reloading it.
            frmIncial.lblEstacao.Text = frmIncial.lblEstacao.Text.Replace("ABERTO", "FECHADO")

            acerta_barra_fila()

            If confirma("Impressão", "Deseja imprimir relatório de fechamento ?") = True Then
                stOperacoesCaixa.codigo = tbCaixa.Rows(0).Item("codigo")
                impressao_caixa.impressao_relatorio_caixa(stOperacoesCaixa.codigo, True, True)
            End If

            Me.Dispose()
        Catch ex As Exception
            ' After Commit, a SqlTransaction's Connection is Nothing, so errors raised later
            ' (label, printing) skip the rollback and the close stays saved.
            If TRANSACAO.Connection IsNot Nothing Then TRANSACAO.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
