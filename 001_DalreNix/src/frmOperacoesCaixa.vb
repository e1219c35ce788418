' Records a manual cash-register operation whose kind comes from stOperacoesCaixa. It saves the
' operation as one header row, one financial row per payment form and one queue entry, all inside
' a single transaction. On load the form fills its lookup tables and disposes itself if any of
' them is empty. The user adds payment forms one at a time: the remaining balance is computed,
' frmEscolherFormaPagto is opened, and its choice comes back through stEscolherForma into
' DsCaixa.pagto_outras_operacoes. Confirming checks that the forms add up to the total, saves,
' optionally prints receipt copies, then resets the fields.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmOperacoesCaixa
    ' variaveis do form
    Public wn_saldo As Single
    ''' <summary>
    ''' Each of these variables is replaced by the table the loaders return, so the Rows.Clear calls
    ''' act on the previous instance.
    ''' </summary>
    Dim tbVendaMovimento As New DataTable
    Dim tbVendaPagto As New DataTable
    Dim tbVendaPagtoGrupo As New DataTable

    Private Sub frmOperacoesCaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When a lookup table fails to load, the form is disposed before iniciar_campos runs, so
        ' the user never sees a half-filled form.
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Return
        End If
        iniciar_campos()
    End Sub

    Function carregar_tabelas_locais() As Boolean
        tbVendaMovimento.Rows.Clear()
        tbVendaPagto.Rows.Clear()
        tbVendaPagtoGrupo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Offers only active movement types of the current operation kind whose IDmovimento is
            ' empty, ordered by codigo.
            tbVendaMovimento = carrega_cadastro_query_int("SELECT * FROM venda_movimento WHERE cod_tipo=@pvalor AND ativo=1 AND IDmovimento='' ORDER BY codigo", stOperacoesCaixa.cod_tipo)
            tbVendaPagto = carrega_cadastro_padrao("venda_pagto", "codigo", "")
            tbVendaPagtoGrupo = carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")
            fechar_aguardando()
            ' Or evaluates all three checks, and any empty table aborts the load before the
            ' binding sources are assigned.
            If tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbVendaPagto) Or tb_Vazia(tbVendaPagtoGrupo) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            VendamovimentoBindingSource.DataSource = tbVendaMovimento
            VendapagtoBindingSource.DataSource = tbVendaPagto

            Return True
        Catch ex As Exception
            ' The wait indicator is closed here as well, so an exception during loading does not
            ' leave it on screen.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Function iniciar_campos() As Boolean
        LabelControl1.Text = stOperacoesCaixa.tipodescricao
        CalcEdit1.Value = 0.0
        TextEdit1.Text = ""
        ' A single available movement type is preselected; otherwise -1 is set, which
        ' salvar_operacao rejects as "type not informed".
        If Me.tbVendaMovimento.Rows.Count = 1 Then
            LookUpEdit1.EditValue = tbVendaMovimento.Rows(0).Item("codigo")
        Else
            LookUpEdit1.EditValue = -1
        End If
        chKImprimir.Checked = False
        SpinEdit1.Value = 1
        ' Clears the payment rows so the next operation starts empty; this also runs after each
        ' successful save.
        DsCaixa.pagto_outras_operacoes.Rows.Clear()
        Return True
    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If salvar_operacao() Then
            ' Runs only after a successful save, then returns focus to the amount for the next
            ' entry.
            acerta_barra_fila()
            CalcEdit1.Focus()
        End If

    End Sub

    Function salvar_operacao() As Boolean

        Dim sql As String
        Dim cn As SqlConnection
        Dim cm As SqlCommand
        Dim cm_forma As SqlCommand
        Dim cm_consulta As SqlCommand
        Dim tr As SqlTransaction
        Dim ncod_venda As Integer
        Dim i As Integer
        Dim dr As DataRow
        Dim vias, vIv, IMPcod_venda As Integer

        ' validar valor
        If LookUpEdit1.EditValue < 0 Then
            mensagem("Atenção!", "Informe o Tipo de Movimento.")
            LookUpEdit1.Focus()
            Return False
        End If
        If CalcEdit1.Value <= 0.0 Then
            mensagem("Atenção!", "Valor inválido.")
            CalcEdit1.Focus()
            Return False
        End If
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
                mensagem("Atenção!", "Informe a descrição do lançamento.")
                TextEdit1.Focus()
                Return False
            End If
            'validar a aquantidade de formas
            Dim wsomatotal As Single
            ' somatoria_formas rounds to two decimals and compares exactly with the amount, e.g.
            ' amount 100.00 with forms 60.00 and 40.00 passes, while 60.00 alone is refused.
            wsomatotal = somatoria_formas()
            If wsomatotal <> CalcEdit1.Value Then
                mensagem("Atenção!", "Valor total do lançamento está diferente que a somatória das formas.")
                Return False
            End If

            'confirma operacao
            If Not confirma("Salvar", "Confirma a operação de caixa ?") Then Return False

        'sql
        cm = New SqlCommand
        cm.Connection = cnLoja
        ' The status is fixed at 2, and chaveretaguarda and bccomissao at 0, directly in the
        ' statement rather than as parameters.
        sql = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao)"
        sql = sql + " values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0)"
        cm.CommandText = sql
        cm.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cm.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        cm.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cm.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cm.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cm.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cm.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        cm.Parameters.Add("pdata", SqlDbType.Date)
        cm.Parameters.Add("phora", SqlDbType.VarChar)
        cm.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cm.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cm.Parameters.Add("pobs", SqlDbType.VarChar)
        cm.Parameters("pcod_vendatipo").Value = stOperacoesCaixa.cod_tipo
        cm.Parameters("pcod_vendamovimento").Value = LookUpEdit1.EditValue
        cm.Parameters("pcod_usuario").Value = stUsuario.codigo
        cm.Parameters("pcod_vendedor").Value = 0
        cm.Parameters("pcod_pedido").Value = 0
        cm.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        cm.Parameters("pcod_estacao").Value = stLoja.estacao
        cm.Parameters("pdata").Value = stMensagemCaixa.data_operacao
        cm.Parameters("phora").Value = hora_minuto_segundo()
        cm.Parameters("pvldesconto").Value = 0
        ' The sign depends on the operation direction: when tipoes is 1 the amount is stored as
        ' is, otherwise it is negated, e.g. 50.00 becomes -50.00.
        cm.Parameters("pvlliquido").Value = IIf(stOperacoesCaixa.tipoes = 1, CalcEdit1.Value, CalcEdit1.Value * -1)
        cm.Parameters("pobs").Value = Trim(TextEdit1.Text)
        '
        cm_consulta = New SqlCommand
        cm_consulta.Connection = cnLoja
        ' The new header's codigo is read back as the highest codigo for this cash register; it
        ' runs after the insert, on the same transaction.
        sql = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        cm_consulta.CommandText = sql
        cm_consulta.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cm_consulta.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        '
        cm_forma = New SqlCommand
        cm_forma.Connection = cnLoja
        sql = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira)"
        sql = sql + " values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        cm_forma.CommandText = sql
        cm_forma.Parameters.Add("pcod_venda", SqlDbType.Int)
        cm_forma.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cm_forma.Parameters.Add("pvalor", SqlDbType.Decimal)
        cm_forma.Parameters.Add("pparcelas", SqlDbType.Int)
        cm_forma.Parameters.Add("pNSU", SqlDbType.VarChar)
        cm_forma.Parameters.Add("pTEF", SqlDbType.Bit)
        cm_forma.Parameters.Add("pcodbandeira", SqlDbType.VarChar)

        Dim cmfila As SqlCommand
        cmfila = New SqlCommand
        cmfila.Connection = cnLoja
        sql = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmfila.CommandText = sql
        cmfila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmfila.Parameters.Add("pchave", SqlDbType.Int)
        ' Every queue entry written by this form uses record type 3, with the header code as key.
        cmfila.Parameters("ptiporegistro").Value = 3


        Dim cmimp As SqlCommand
        cmimp = New SqlCommand
        cmimp.Connection = cnLoja
        ' Finds the latest header with the same type, movement and cash register; after the insert
        ' this is normally the row just written, and it supplies the code for printing.
        sql = "select top 1 codigo from venda_cabec where cod_vendatipo=@pcod_vendatipo and cod_vendamovimento=@pcod_vendamovimento and cod_caixaloja=@pcod_caixaloja order by codigo desc"
        cmimp.CommandText = sql
        cmimp.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cmimp.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        cmimp.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cmimp.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        cmimp.Parameters("pcod_vendatipo").Value = stOperacoesCaixa.cod_tipo
        cmimp.Parameters("pcod_vendamovimento").Value = LookUpEdit1.EditValue

        IMPcod_venda = 0
        vIv = 0
        Try
            ' Opens the connection and enlists all five commands in one transaction; a failure
            ' here closes the connection and returns before anything is inserted.
            abrir_cnSQL(cnLoja)
            tr = cnLoja.BeginTransaction
            cm.Transaction = tr
            cm_consulta.Transaction = tr
            '
            cm_forma.Transaction = tr
            '
            cmfila.Transaction = tr
            '
            cmimp.Transaction = tr
            '
        Catch
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

        Try
            cm.ExecuteNonQuery()
            ncod_venda = cm_consulta.ExecuteScalar

            ' One financial row per payment form, all pointing to ncod_venda and negated by the
            ' same tipoes rule as the header, so header and rows keep the same sign.
            For i = 0 To Me.DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                dr = DsCaixa.pagto_outras_operacoes.Rows(i)
                cm_forma.Parameters("pcod_venda").Value = ncod_venda
                cm_forma.Parameters("pcod_vendapagto").Value = dr.Item("cod_vendapagto")
                cm_forma.Parameters("pvalor").Value = IIf(stOperacoesCaixa.tipoes = 1, dr.Item("valor"), dr.Item("valor") * -1)
                cm_forma.Parameters("pparcelas").Value = dr.Item("qtde")
                cm_forma.Parameters("pNSU").Value = dr.Item("NSU")
                cm_forma.Parameters("pTEF").Value = dr.Item("TEF")
                cm_forma.Parameters("pcodbandeira").Value = dr.Item("codbandeira")
                cm_forma.ExecuteNonQuery()
            Next

            'sql para inserir na fila (pendente comunicacao)
            cmfila.Parameters("pchave").Value = ncod_venda
            cmfila.ExecuteNonQuery()

            ' The print code is fetched only when printing is requested; otherwise IMPcod_venda
            ' stays 0, and the success message is shown instead of a receipt.
            If chKImprimir.Checked Then IMPcod_venda = cmimp.ExecuteScalar

            ' The commit comes before any printing, so the operation stays saved even if printing
            ' later throws.
            tr.Commit()
            fechar_cn(cnLoja)


            ' The copy count must be read before iniciar_campos, which resets SpinEdit1 to 1 and
            ' unticks the print box.
            vias = SpinEdit1.Value
            'limpar os campos do form

            iniciar_campos()

            If Not IMPcod_venda = 0 Then
                ' Prints the receipt once per requested copy, e.g. 2 copies means two calls with
                ' the same code.
                For vIv = 1 To vias
                    impressao_caixa.impressao_comprovante_opercao(IMPcod_venda, False)
                Next
            Else
                mensagem("Atencão!", "Lançamento efetuado com sucesso!")
                Return True
            End If
            Return True
        Catch
            ' After Commit or Rollback the transaction's Connection is Nothing, so an exception
            ' raised after the commit, for example while printing, skips the rollback.
            If tr.Connection IsNot Nothing Then tr.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        'formas
        If Not calcular_saldo() Then Return

        ' A zero balance means the forms already cover the amount, so there is nothing left to
        ' add.
        If wn_saldo = 0.0 Then
            mensagem("Atenção!", "Não existe saldo a lançar.")
            Return
        End If

        ' Types 4, 5 and 6 set the uniqueness flag and the button caption; any other type leaves
        ' whatever values stEscolherForma already held.
        Select Case stOperacoesCaixa.cod_tipo
            'DESPESA
            Case 4
                stEscolherForma.codunico = 1
                stEscolherForma.captionbotao = "Confirmar"
                'REFORÇO
            Case 5
                stEscolherForma.codunico = 0
                stEscolherForma.captionbotao = "Receber"
                'RETIRADA
            Case 6
                stEscolherForma.codunico = 0
                stEscolherForma.captionbotao = "Confirmar"
        End Select

        ' confirma is reset before the dialog opens, so only an explicit confirmation inside the
        ' dialog lets incluir_forma run.
        stEscolherForma.confirma = False
        stEscolherForma.nomeform = Me.Name
        stEscolherForma.valorsaldo = wn_saldo
        stEscolherForma.mostrartroco = False
        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""

        ' aqui tem que abrir o tela de forma de pagamento
        frmEscolherFormaPagto.ShowDialog()

        ' incluir na tabela de lancmento da operacao
        If Not stEscolherForma.confirma Then Return
        incluir_forma()
        Return
    End Sub

    ''' <summary>
    ''' Both the sum and the amount are rounded to two decimals before subtracting, e.g. amount
    ''' 100.00 with forms totalling 30.00 gives wn_saldo 70.00.
    ''' </summary>
    Function calcular_saldo() As Boolean
        Dim somatotal As Single
        somatotal = somatoria_formas()
        somatotal = Math.Round(somatotal, 2)
        CalcEdit1.Value = Math.Round(CalcEdit1.Value, 2)
        If somatotal > CalcEdit1.Value Then
            mensagem("Atenção!", "Valor total do lançamento está menor que a somatória das formas.")
            Return False
        End If
        wn_saldo = CalcEdit1.Value - somatotal
        wn_saldo = Math.Round(wn_saldo, 2)
        Return True
    End Function

    Function somatoria_formas() As Single
        Dim i As Integer
        Dim dr As dsCaixa.pagto_outras_operacoesRow
        Dim totalsoma As Single = 0.0
        For i = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
            dr = DsCaixa.pagto_outras_operacoes(i)
            totalsoma += dr.Item("valor")
        Next
        ' Besides returning the rounded sum, this also rounds the amount field itself to two
        ' decimals, so every caller sees the rounded value.
        totalsoma = Math.Round(totalsoma, 2)
        CalcEdit1.Value = Math.Round(CalcEdit1.Value, 2)
        Return totalsoma
    End Function

    Function incluir_forma() As Boolean
        ' verifcar se já não existe uma forma que so pode ser uma vez
        Dim i As Integer
        Dim dr As DataRow
        ' A form of group 1 can appear at most once; a second one is refused before any row is
        ' added.
        If stEscolherForma.cod_grupo = 1 Then
            For i = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                dr = DsCaixa.pagto_outras_operacoes.Rows(i)
                If dr.Item("cod_vendapagtogrupo") = 1 Then
                    mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
                    Return False
                End If
            Next
        End If

        ' Adds an empty row, then fetches it as the last row and fills it from the values the
        ' dialog returned.
        DsCaixa.pagto_outras_operacoes.Rows.Add()
        dr = DsCaixa.pagto_outras_operacoes.Rows(DsCaixa.pagto_outras_operacoes.Rows.Count - 1)
        dr.Item("cod_vendapagtogrupo") = stEscolherForma.cod_grupo
        dr.Item("cod_vendapagto") = stEscolherForma.cod_forma
        dr.Item("qtde") = stEscolherForma.parcelas
        dr.Item("valor") = stEscolherForma.valor
        dr.Item("NSU") = stEscolherForma.NSU
        dr.Item("TEF") = stEscolherForma.TEF
        dr.Item("codbandeira") = stEscolherForma.codigobandeira
        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim wvalor As Single
        If Not linha_valida(GridView1) Then Return
        ' The TEF warning only informs; the user can still go on and delete the row.
        If DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("TEF") = True Then
            mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If
        wvalor = DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Item("valor")
        If confirma("Excluir", "Pode excluir o pagamento de R$ " & Format(wvalor, "n2") & " ?") Then
            Try
                DsCaixa.pagto_outras_operacoes.Rows(wn_linhadev(GridView1)).Delete()
                ' AcceptChanges removes the deleted row physically, so later row indices, and the
                ' sum in somatoria_formas, no longer include it.
                DsCaixa.pagto_outras_operacoes.AcceptChanges()
            Catch
                erro_comum(Err.Description)
                Return
            End Try

        End If
    End Sub

End Class
End Namespace
