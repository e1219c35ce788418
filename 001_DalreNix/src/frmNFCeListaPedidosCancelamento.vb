Imports System.Data.SqlClient

Namespace DalreNix
' Gate of Fechar Caixa: operations of this till cancelled locally whose NFC-e was not cancelled at
' SEFAZ. With none, closing is allowed at once; otherwise each NFC-e is cancelled here, or support
' (VELMEREX) releases the closing.
Public Class frmNFCeListaPedidosCancelamento
    Private tbVenda As New DataTable

    Private Sub frmNFCeListaPedidosCancelamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        exibir_aguardando()
        tbVenda = carrega_cadastro_query_int("select codigo,data,hora,vlliquido,sat_chaveacesso,cnpjemissor,nfcenumero,nfceserie,motivocancela from venda_cabec where cod_caixaloja=@pvalor and cod_status=3 and isnull(sat_chaveacesso,'')<>'' and isnull(sat_chaveacessocancela,'')='' order by codigo", stLoja.codigocaixa)
        fechar_aguardando()
        If tb_Vazia(tbVenda) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        If tbVenda.Rows.Count = 0 Then
            stNFCe.permitefecharcaixa = True
            Me.Dispose()
            Exit Sub
        End If
        GridControl1.DataSource = tbVenda
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        If Not linha_valida(GridView1) Then Exit Sub
        Dim dr As DataRow = tbVenda.Rows(wn_linhadev(GridView1))
        Dim wc_chave As String = Trim(dr("sat_chaveacesso"))
        Dim wc_cnpj As String = Trim(dr("cnpjemissor") & "")
        If stNFCe.NFCeDetalhada And wc_cnpj <> stNFCe.cnpj Then
            mensagem("Atenção!", "O cancelamento deve ser feito a partir do caixa: " & AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(wc_cnpj) & ".")
            Exit Sub
        End If
        If verificar_se_offline() Then
            mensagem("Atenção!", "Sistema de NFC-e está offline no momento. Cancelamento não pode ser efetuado.")
            Exit Sub
        End If
        If Not confirma("Cancelar", "Deseja cancelar a NFC-e chave de acesso: " & wc_chave & " ?") Then Exit Sub
        If Not ACBr_Inicializar("on", stNFCe.arquivoINI, True) Then Exit Sub
        Dim tb As DataTable = ACBr_Cancelar("on", wc_chave, wc_cnpj)
        ACBr_Finalizar("on", stNFCe.exibirmensagens)
        If tb.Rows(0)("CStat") <> 135 Then
            erro_comum(tb.Rows(0)("XMotivo"))
            Exit Sub
        End If

        Dim cm As New SqlCommand("update venda_cabec set sat_chaveacessocancela=@pchave,xmlsatcancela=@pxml where codigo=@pcodigo", cnLoja)
        cm.Parameters.Add("pchave", SqlDbType.VarChar).Value = wc_chave
        cm.Parameters.Add("pxml", SqlDbType.VarChar).Value = tb.Rows(0)("xmlsatcancela")
        cm.Parameters.Add("pcodigo", SqlDbType.Int).Value = dr("codigo")
        Try
            abrir_cnSQL(cnLoja)
            cm.ExecuteNonQuery()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(ex.Message)
            Exit Sub
        End Try
        dr.Delete()
        tbVenda.AcceptChanges()
        If tbVenda.Rows.Count = 0 Then
            mensagem("Atenção!", "Todas as NFC-e foram canceladas. O caixa pode ser fechado.")
            stNFCe.permitefecharcaixa = True
            Me.Dispose()
        End If
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
