' Records an expense charged to an employee. On load it reads the local movement and payment
' types, then a dataset of employees, expenses and parameters from the server; if any of these
' fails, the form is disposed. On confirm it first registers the entry on the server, either
' in-process or through the SOAP client, depending on the access type. It then writes a
' negative-value sale header, a financial line and a queue row to the store database in one
' transaction, and can print receipts. A random duplicate id goes with each server insert; if a
' save fails, closing the form first asks the server to delete the entry carrying that id.
Imports DalreNix.webLordaNor
Imports DalreNix.WebServiceLocal
Imports System.Data.SqlClient
Imports System.ServiceModel

Namespace DalreNix
Public Class frmDespesaFuncionario
    ''' <summary>
    ''' Holds the server tables func_cadastro and func_pd, which feed the two combo bindings, and
    ''' parametros, whose row 0 drives the print option.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Code returned by the server insert; it is stored in the chaveauxiliar column of the local
    ''' header.
    ''' </summary>
    Dim wn_chaveauxiliar As Integer
    Dim tbVendaMovimento As New DataTable
    Dim tbVendaPagto As New DataTable
    ''' <summary>
    ''' Sent with the server insert and used again for deletion. It is regenerated only on load and
    ''' after a full success, so a retry after a failure reuses the same id.
    ''' </summary>
    Dim wn_idduplicidade As Integer
    ''' <summary>
    ''' Set when either the server or the local save fails; the exit button then attempts
    ''' server-side deletion before closing.
    ''' </summary>
    Dim wl_apagarlancamentoaosair As Boolean
    ''' <summary>
    ''' Win32 CS_NOCLOSE class style: it disables the title-bar close button, so the form is left
    ''' through SimpleButton6, which runs the deletion check.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim CP As CreateParams = MyBase.CreateParams
            ' OR keeps the class styles already set by the base class and only adds the no-close
            ' bit.
            CP.ClassStyle = CP.ClassStyle Or CP_NOCLOSE_BUTTON
            Return CP
        End Get
    End Property
    Private Sub frmDespesaFuncionario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wn_idduplicidade = GerarNumeroAleatorio8Digitos()
        wl_apagarlancamentoaosair = False
        ' Each loader shows its own message on failure; the form is then disposed, and
        ' iniciar_campos never runs against a missing dataset.
        If Not carregar_tabelas_locais() Then Me.Dispose() : Exit Sub
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        iniciar_campos()
    End Sub
    Function carregar_tabelas_locais() As Boolean

        tbVendaMovimento.Rows.Clear()
        tbVendaPagto.Rows.Clear()

        Try
            Call exibir_aguardando()
            ' Row 0's codigo becomes cod_vendamovimento in the local header and in the receipt
            ' lookup.
            tbVendaMovimento = carrega_cadastro_query("select * from venda_movimento where IDmovimento='FF'")
            ' Row 0's codigo becomes cod_vendapagto of the financial line; the message below
            ' identifies it as the cash payment type.
            tbVendaPagto = carrega_cadastro_query("SELECT * FROM venda_pagto WHERE cod_grupo=1 AND ativo=1 AND IDpagto='' ORDER BY cod_grupo,descricao")
            Call fechar_aguardando()

            If tb_Vazia(tbVendaMovimento) Or tb_Vazia(tbVendaPagto) Then
                Call erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' Separate row-count checks give a specific message for whichever lookup came back
            ' without rows.
            If tbVendaPagto.Rows.Count = 0 Then
                Call mensagem("Atenção!", "Não existe a forma de pagamento DINHEIRO para fazer o lançamento.")
                Return False
            End If

            If tbVendaMovimento.Rows.Count = 0 Then
                Call mensagem("Atenção!", "Não foi cadastrado o Tipo de Movimento FUNCIONÁRIOS na Retaguarda.")
                Return False
            End If

            Return True

        Catch ex As Exception
            Call fechar_aguardando()
            Call erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Function carrega_dataset() As Boolean

        ds.Tables.Clear()
        Dim ws As ServiceNVSoapClient = Nothing

        Try
            Call exibir_aguardando()

            ' "D" calls the data function directly; any other access type calls the same operation
            ' on the web service at wc_cnWeb.
            If wc_tipoacesso = "D" Then
                ds = dsFuncionario_Verba(wn_wregcliente, stLoja.codigo, "")
            Else
                ws = New ServiceNVSoapClient
                ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                ds = ws.dsFuncionario_Verba(wn_wregcliente, stLoja.codigo, "")
            End If

            Call fechar_aguardando()

            ' func_cadastro and func_pd must contain rows. parametros is read later at row 0, so
            ' it must also be present.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If ds.Tables("func_cadastro").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem funcionários cadastrados para esta loja.")
                Return False
            End If
            If ds.Tables("func_pd").Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem despesas cadastradas para lançamento.")
                Return False
            End If

            FunccadastroBindingSource.DataSource = ds.Tables("func_cadastro")
            FuncpdBindingSource.DataSource = ds.Tables("func_pd")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        Finally
            ' Runs on success and on failure, so the SOAP channel is always released after the
            ' call.
            If ws IsNot Nothing Then ws.Abort()
        End Try
    End Function
    Function iniciar_campos() As Boolean

        ' -1 leaves both combos with no selection; cmdConfirma rejects values not greater than
        ' zero.
        cmbFuncionario.EditValue = -1
        cmbDespesa.EditValue = -1
        calValor.Value = 0
        chKImprimir.Checked = False
        SpinEdit1.Value = 1
        txtObs.Text = ""

        cmbFuncionario.Focus()

        ' When ImpComprovanteFunc is 1 the print frame is hidden. The checkbox, already unchecked
        ' above, cannot be ticked, so no receipt is looked up or printed.
        If ds.Tables("parametros").Rows(0)("ImpComprovanteFunc") = 1 Then
            fraImpressao.Visible = False
        Else
            fraImpressao.Visible = True
        End If
        Return True
    End Function

    ''' <summary>
    ''' Validates the employee, then the expense, then the value, focusing the first invalid field.
    ''' It then saves on the server and only afterwards locally.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If cmbFuncionario.EditValue <= 0 Then
            mensagem("Atenção!", "Escolha o funcionário.")
            cmbFuncionario.Focus() : Exit Sub
        End If
        If cmbDespesa.EditValue <= 0 Then
            mensagem("Atenção!", "Escolha a despesa.")
            cmbDespesa.Focus() : Exit Sub
        End If
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor inválido.")
            calValor.Focus() : Exit Sub
        End If
        txtObs.Text = Trim(txtObs.Text)

        If Not confirma("Salvar", "Confirma a despesa para o funcionário ?") Then Exit Sub

        ' The flag is set on any failure, so leaving the form triggers a delete request for the
        ' current duplicate id.
        If Not efetivar_despesa_funcionario() Then
            wl_apagarlancamentoaosair = True
            Exit Sub
        End If

        If Not grava_funcionario_local() Then
            wl_apagarlancamentoaosair = True
            Exit Sub
        End If
        ' After both saves succeed, the next entry gets a fresh id and the exit button closes
        ' without deleting anything.
        wn_idduplicidade = GerarNumeroAleatorio8Digitos()
        wl_apagarlancamentoaosair = False
    End Sub
    ''' <summary>
    ''' Both branches make the same call; any exception is reduced to vl_transmitiu = False. The
    ''' server reply is read from row 0: vf is the success flag, mensagem the error text and codigo
    ''' the new key.
    ''' </summary>
    Function efetivar_despesa_funcionario() As Boolean
        Dim vl_transmitiu As Boolean = True
        Dim tbRet As New DataTable

        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()

                ' Today is passed for both date arguments.
                tbRet = frmPDFuncionarioIncluir(wn_wregcliente, cmbFuncionario.EditValue, cmbDespesa.EditValue, stLoja.codigo, Today, Today,
                       calValor.Value, txtObs.Text, stUsuario.codigo, wn_idduplicidade)

            Catch ex As Exception
                vl_transmitiu = False
            Finally
                Call fechar_aguardando()
            End Try
        Else
            Dim ws As ServiceNVSoapClient = Nothing
            Try
                Call exibir_aguardando()
                ws = New ServiceNVSoapClient
                ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbRet = ws.frmPDFuncionarioIncluir(wn_wregcliente, cmbFuncionario.EditValue, cmbDespesa.EditValue, stLoja.codigo, Today, Today,
                       calValor.Value, txtObs.Text, stUsuario.codigo, wn_idduplicidade)
            Catch ex As Exception
                vl_transmitiu = False
            Finally
                Call fechar_aguardando()
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        If Not vl_transmitiu Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        ' A vf of False means the server refused the entry; its own message is shown, and
        ' wn_chaveauxiliar keeps its previous value.
        If tbRet.Rows(0)("vf") = False Then
            Call erro_comum(tbRet.Rows(0)("mensagem"))
            Return False
        End If
        wn_chaveauxiliar = tbRet.Rows(0)("codigo")

        Return True

    End Function
    ''' <summary>
    ''' Prepares five commands on cnLoja and enlists them all in one transaction. The header is
    ''' inserted first, its key is read back, and the financial line and queue row are then keyed to
    ''' it.
    ''' </summary>
    Function grava_funcionario_local() As Boolean
        Dim myCommand As New SqlCommand
        myCommand.Connection = cnLoja
        myCommand.CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao,chaveauxiliar) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0,@pchaveauxiliar)"
        myCommand.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        myCommand.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        myCommand.Parameters.Add("pcod_usuario", SqlDbType.Int)
        myCommand.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        myCommand.Parameters.Add("pcod_pedido", SqlDbType.Int)
        myCommand.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        myCommand.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        myCommand.Parameters.Add("pdata", SqlDbType.Date)
        myCommand.Parameters.Add("phora", SqlDbType.VarChar)
        myCommand.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        myCommand.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        myCommand.Parameters.Add("pobs", SqlDbType.VarChar)
        myCommand.Parameters.Add("pchaveauxiliar", SqlDbType.Int)
        ' Type 6 matches the value used by myConsultaComprovante, so the receipt lookup finds
        ' headers written here.
        myCommand.Parameters("pcod_vendatipo").Value = 6
        myCommand.Parameters("pcod_vendamovimento").Value = tbVendaMovimento.Rows(0)("codigo")
        myCommand.Parameters("pcod_usuario").Value = stUsuario.codigo
        myCommand.Parameters("pcod_vendedor").Value = 0
        myCommand.Parameters("pcod_pedido").Value = 0
        myCommand.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        myCommand.Parameters("pcod_estacao").Value = stLoja.estacao
        myCommand.Parameters("pdata").Value = stMensagemCaixa.data_operacao
        myCommand.Parameters("phora").Value = hora_minuto_segundo()
        myCommand.Parameters("pvldesconto").Value = 0
        ' The expense is stored negated. For example, 50.00 typed in calValor becomes -50.00 in
        ' vlliquido and in the financial valor.
        myCommand.Parameters("pvlliquido").Value = calValor.Value * -1
        ' The observation has the form "expense - employee", with " - notes" appended only when
        ' txtObs is non-empty after trimming.
        myCommand.Parameters("pobs").Value = Trim(cmbDespesa.Text) + " - " + Trim(cmbFuncionario.Text) &
            IIf(txtObs.Text = "", "", " - " + txtObs.Text)
        myCommand.Parameters("pchaveauxiliar").Value = wn_chaveauxiliar

        Dim myConsulta As New SqlCommand
        myConsulta.Connection = cnLoja
        ' Takes the highest codigo for this cash register, read inside the same transaction, as
        ' the key of the header just inserted.
        myConsulta.CommandText = "select top 1 codigo from venda_cabec where cod_caixaloja=@pcod_caixaloja order by codigo desc"
        myConsulta.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        myConsulta.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa

        Dim myCommandFinan As New SqlCommand
        myCommandFinan.Connection = cnLoja
        myCommandFinan.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas)"
        myCommandFinan.Parameters.Add("pcod_venda", SqlDbType.Int)
        myCommandFinan.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        myCommandFinan.Parameters.Add("pvalor", SqlDbType.Decimal)
        myCommandFinan.Parameters.Add("pparcelas", SqlDbType.Int)

        Dim myFilaCNS As New SqlCommand
        myFilaCNS.Connection = cnLoja
        myFilaCNS.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        myFilaCNS.Parameters.Add("ptiporegistro", SqlDbType.Int)
        myFilaCNS.Parameters.Add("pchave", SqlDbType.Int)
        ' Each saved header adds one queue row with tiporegistro 3, keyed by the header code.
        myFilaCNS.Parameters("ptiporegistro").Value = 3

        Dim myConsultaComprovante As New SqlCommand
        myConsultaComprovante.Connection = cnLoja
        ' Looks up the latest header of type 6 with this movement inside the transaction; this is
        ' the record whose receipt is printed.
        myConsultaComprovante.CommandText =
            "select top 1 codigo from venda_cabec where cod_vendatipo=@pcod_vendatipo and cod_vendamovimento=@pcod_vendamovimento order by codigo desc"
        myConsultaComprovante.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        myConsultaComprovante.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        myConsultaComprovante.Parameters("pcod_vendatipo").Value = 6
        myConsultaComprovante.Parameters("pcod_vendamovimento").Value = tbVendaMovimento.Rows(0)("codigo")

        Dim myTrans As System.Data.SqlClient.SqlTransaction
        Dim tn_cabec As Integer
        Dim tn_idx As Integer
        Dim tn_comprovante As Integer = 0
        Dim tn_vias As Integer
        Dim vl_gravado As Boolean = False

        Try
            ' If opening the connection or starting the transaction fails, the connection is
            ' closed and False is returned before any insert runs.
            Call abrir_cnSQL(cnLoja)
            myTrans = cnLoja.BeginTransaction
            myCommand.Transaction = myTrans
            myConsulta.Transaction = myTrans
            myCommandFinan.Transaction = myTrans
            myFilaCNS.Transaction = myTrans
            myConsultaComprovante.Transaction = myTrans
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try
        Try
            myCommand.ExecuteNonQuery()
            tn_cabec = myConsulta.ExecuteScalar

            myCommandFinan.Parameters("pcod_venda").Value = tn_cabec
            myCommandFinan.Parameters("pcod_vendapagto").Value = tbVendaPagto.Rows(0)("codigo")
            myCommandFinan.Parameters("pvalor").Value = calValor.Value * -1
            myCommandFinan.Parameters("pparcelas").Value = 1
            myCommandFinan.ExecuteNonQuery()

            myFilaCNS.Parameters("pchave").Value = tn_cabec
            myFilaCNS.ExecuteNonQuery()

            If chKImprimir.Checked Then
                ' Queried only when printing is requested; otherwise tn_comprovante stays 0 and
                ' the success message is shown instead.
                tn_comprovante = myConsultaComprovante.ExecuteScalar
            End If

            ' After Commit, vl_gravado is True, so a later error in queue refresh or printing
            ' skips the rollback. The function then returns True and the caller does not flag
            ' deletion.
            myTrans.Commit()
            vl_gravado = True
            fechar_cn(cnLoja)

            Call acerta_barra_fila()
            ' The copy count is read before iniciar_campos resets SpinEdit1 to 1.
            tn_vias = SpinEdit1.Value
            iniciar_campos()

            If tn_comprovante <> 0 Then ' vai imprimir comprovante de retirada
                ' Prints one receipt per copy; for example, SpinEdit1 = 2 calls the printer twice
                ' with the same header code.
                For tn_idx = 1 To tn_vias
                    Call impressao_caixa.impressao_comprovante_opercao(tn_comprovante, False)
                Next
            Else
                Call mensagem("Atencão!", "Lançamento efetuado com sucesso!")
            End If
            cmbFuncionario.Focus()
            Return True
        Catch ex As Exception
            ' Rolls back only when the failure came before Commit.
            If Not vl_gravado Then myTrans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return vl_gravado
        End Try

    End Function

    ''' <summary>
    ''' The search dialog fills stFuncionario. If the chosen employee is not in the loaded list, a
    ''' row is appended locally so the combo can select it. AcceptChanges marks that row as
    ''' unchanged.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        stFuncionario.confirma = False
        frmBuscaFuncionarioRede.ShowDialog()
        If Not stFuncionario.confirma Then Exit Sub

        Dim tn_idx As Integer
        Dim drFunc As DataRow
        Dim vl_achou As Boolean

        ' Linear search on codigo; vl_achou stays False when there is no match or the table is
        ' empty.
        For tn_idx = 0 To ds.Tables("func_cadastro").Rows.Count - 1
            drFunc = ds.Tables("func_cadastro").Rows(tn_idx)
            If drFunc("codigo") = stFuncionario.codigo Then
                vl_achou = True
                Exit For
            End If
            drFunc = Nothing
        Next
        If Not vl_achou Then
            ds.Tables("func_cadastro").Rows.Add()
            With ds.Tables("func_cadastro").Rows(ds.Tables("func_cadastro").Rows.Count - 1)
                .Item("codigo") = stFuncionario.codigo
                .Item("nome") = stFuncionario.nome
                .Item("descricao") = stFuncionario.descricao
            End With
            ds.Tables("func_cadastro").AcceptChanges()
        End If
        cmbFuncionario.EditValue = stFuncionario.codigo
    End Sub

    ''' <summary>
    ''' When a save failed, the form is disposed only if the server deletion succeeds; otherwise it
    ''' stays open so the user can try again.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If wl_apagarlancamentoaosair Then
            If apagar_duplicidade_lancamento() Then
                Me.Dispose()
            End If
        Else
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same two access paths as efetivar_despesa_funcionario. It asks the server to remove
    ''' the entry for this store, today and wn_idduplicidade, and reads success from row 0's vf.
    ''' </summary>
    Function apagar_duplicidade_lancamento() As Boolean

        Dim vl_transmitiu As Boolean = True
        Dim tbRet As New DataTable
        If wc_tipoacesso = "D" Then
            Try
                Call exibir_aguardando()
                tbRet = frmPDFuncionarioExcluirDuplicidade(wn_wregcliente, stLoja.codigo, Today, wn_idduplicidade)
            Catch ex As Exception
                vl_transmitiu = False
            Finally
                Call fechar_aguardando()
            End Try

        Else
            Dim ws As ServiceNVSoapClient = Nothing
            Try
                Call exibir_aguardando()
                ws = New ServiceNVSoapClient
                ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbRet = ws.frmPDFuncionarioExcluirDuplicidade(wn_wregcliente, stLoja.codigo, Today, wn_idduplicidade)
            Catch ex As Exception
                vl_transmitiu = False
            Finally
                Call fechar_aguardando()
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        If Not vl_transmitiu Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor. Tente novamente.")
            Return False
        End If

        If tbRet.Rows(0)("vf") = False Then
            Call erro_comum(tbRet.Rows(0)("mensagem"))
            Return False
        End If

        Return True
    End Function
End Class
End Namespace
