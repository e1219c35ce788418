Imports System.Data.SqlClient

Namespace DalreNix
' Cash-only till operation of type stOperacoesCaixa.cod_tipo (4 payment, 6 withdrawal): one
' venda_cabec with a single cash venda_financeiro row and its queue row, then the receipt.
Public Class frmOperacoesCaixaDinheiro
    Dim tbVendaMovimento As New DataTable
    Dim tbVendaPagto As New DataTable

    Private Sub frmOperacoesCaixaDinheiro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        exibir_aguardando()
        tbVendaMovimento = carrega_cadastro_query_int("SELECT * FROM venda_movimento WHERE cod_tipo=@pvalor AND ativo=1 AND IDmovimento='' ORDER BY codigo", stOperacoesCaixa.cod_tipo)
        tbVendaPagto = carrega_cadastro_query("SELECT * FROM venda_pagto WHERE cod_grupo=1 AND ativo=1 AND IDpagto='' ORDER BY codigo")
        fechar_aguardando()
        If tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbVendaPagto) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        If tbVendaPagto.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existe a forma de pagamento DINHEIRO para fazer o lançamento.")
            Me.Dispose()
            Exit Sub
        End If
        LookUpEdit1.Properties.DataSource = tbVendaMovimento
        LabelControl1.Text = stOperacoesCaixa.tipodescricao
        iniciar_campos()
    End Sub

    Sub iniciar_campos()
        CalcEdit1.Value = 0
        TextEdit1.Text = ""
        chKImprimir.Checked = False
        SpinEdit1.Value = 1
        If tbVendaMovimento.Rows.Count = 1 Then
            LookUpEdit1.EditValue = tbVendaMovimento.Rows(0)("codigo")
        Else
            LookUpEdit1.EditValue = -1
        End If
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If LookUpEdit1.EditValue Is Nothing OrElse LookUpEdit1.EditValue < 0 Then
            mensagem("Atenção!", "Informe o Tipo de Movimento.")
            LookUpEdit1.Focus()
            Exit Sub
        End If
        CalcEdit1.Value = Math.Round(CalcEdit1.Value, 2)
        If CalcEdit1.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            CalcEdit1.Focus()
            Exit Sub
        End If
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atenção!", "Informe a descrição do lançamento.")
            TextEdit1.Focus()
            Exit Sub
        End If
        If Not confirma("Salvar", "Confirma " & stOperacoesCaixa.tipodescricao & " de R$ " & Format(CalcEdit1.Value, "n2") & " ?") Then Exit Sub

        ' tipoes 1 enters the till, any other type leaves it and is stored negative.
        Dim wn_valor As Decimal = IIf(stOperacoesCaixa.tipoes = 1, CalcEdit1.Value, CalcEdit1.Value * -1)
        Dim cm As New SqlCommand("insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,0,0,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,0,@pvlliquido,@pobs,2,0,0)", cnLoja)
        cm.Parameters.Add("pcod_vendatipo", SqlDbType.Int).Value = stOperacoesCaixa.cod_tipo
        cm.Parameters.Add("pcod_vendamovimento", SqlDbType.Int).Value = LookUpEdit1.EditValue
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int).Value = stUsuario.codigo
        cm.Parameters.Add("pcod_caixaloja", SqlDbType.Int).Value = stLoja.codigocaixa
        cm.Parameters.Add("pcod_estacao", SqlDbType.VarChar).Value = stLoja.estacao
        cm.Parameters.Add("pdata", SqlDbType.Date).Value = stMensagemCaixa.data_operacao
        cm.Parameters.Add("phora", SqlDbType.VarChar).Value = hora_minuto_segundo()
        cm.Parameters.Add("pvlliquido", SqlDbType.Decimal).Value = wn_valor
        cm.Parameters.Add("pobs", SqlDbType.VarChar).Value = TextEdit1.Text
        Dim cm_consulta As New SqlCommand("select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc", cnLoja)
        cm_consulta.Parameters.Add("pcod_caixaloja", SqlDbType.Int).Value = stLoja.codigocaixa
        Dim cm_forma As New SqlCommand("insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,1,'',0,'')", cnLoja)
        cm_forma.Parameters.Add("pcod_venda", SqlDbType.Int)
        cm_forma.Parameters.Add("pcod_vendapagto", SqlDbType.Int).Value = tbVendaPagto.Rows(0)("codigo")
        cm_forma.Parameters.Add("pvalor", SqlDbType.Decimal).Value = wn_valor
        Dim cm_fila As New SqlCommand("insert into venda_fila (tiporegistro,chave) values (3,@pchave)", cnLoja)
        cm_fila.Parameters.Add("pchave", SqlDbType.Int)

        Dim tr As SqlTransaction
        Dim wn_codvenda As Integer
        Try
            abrir_cnSQL(cnLoja)
            tr = cnLoja.BeginTransaction
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(ex.Message)
            Exit Sub
        End Try
        Try
            cm.Transaction = tr
            cm_consulta.Transaction = tr
            cm_forma.Transaction = tr
            cm_fila.Transaction = tr
            cm.ExecuteNonQuery()
            wn_codvenda = cm_consulta.ExecuteScalar
            cm_forma.Parameters("pcod_venda").Value = wn_codvenda
            cm_forma.ExecuteNonQuery()
            cm_fila.Parameters("pchave").Value = wn_codvenda
            cm_fila.ExecuteNonQuery()
            tr.Commit()
            fechar_cn(cnLoja)
        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cnLoja)
            erro_comum(ex.Message)
            Exit Sub
        End Try
        acerta_barra_fila()

        If chKImprimir.Checked Then
            For i As Integer = 1 To SpinEdit1.Value
                impressao_caixa.impressao_comprovante_opercao(wn_codvenda, False)
            Next
        Else
            mensagem("Atenção!", "Lançamento efetuado com sucesso!")
        End If
        iniciar_campos()
        CalcEdit1.Focus()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
