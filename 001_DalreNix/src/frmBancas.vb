' Keeps the local store's "banca" promotions and moves each one through a status workflow: 1
' pending, 2 awaiting approval, 3 approved, 4 rejected. Approval is requested from, and later
' received from, a remote service. Each header row stores a senha equal to criptografa(status,
' codigo). Every status write recomputes it, and consiste_banca demotes any row whose senha no
' longer matches to status 4. The handlers share tbBancaCabec, the grid selection read through
' wn_linhadev(GridView1), the connection cnLoja, and the flags wl_confirma and wc_operacao that
' tell the dialogs what to do and report back.
Imports System.Data.SqlClient
Imports System.ServiceModel

Namespace DalreNix
Public Class frmBancas
    ''' <summary>
    ''' Holds "S", "N" or "X" as returned by verifica_banca_autorizacao. "S" adds a credential
    ''' prompt before a new promotion and blocks product editing on approved promotions.
    ''' </summary>
    Public wc_banca_autorizacao As String

    ''' <summary>
    ''' Lookup table for users, replaced by carregar_tabelas_locais and bound to
    ''' UsuarioBindingSource.
    ''' </summary>
    Dim tbUsuario As New DataTable
    ''' <summary>
    ''' Lookup table for promotion statuses, loaded and bound the same way as tbUsuario.
    ''' </summary>
    Dim tbBancaStatus As New DataTable
    ''' <summary>
    ''' Promotion headers shown in GridView1. Handlers index it with wn_linhadev(GridView1), so its
    ''' row order must match the grid's.
    ''' </summary>
    Public tbBancaCabec As New DataTable

    ''' <summary>
    ''' Runs the setup in a fixed order: lookup tables first, then the authorization setting, then
    ''' the promotion headers. Any failure disposes the form before it is shown.
    ''' </summary>
    Private Sub frmBancas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wl_carrega = True

        'carrega tabelas locais
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' "X" means the setting could not be read or matched neither encrypted value, so the form
        ' refuses to open.
        wc_banca_autorizacao = verifica_banca_autorizacao()
        If wc_banca_autorizacao = "X" Then
            erro_comum("Configuração para Autorizações de Banca inválido!")
            Me.Dispose()
            Exit Sub
        End If

        'carrega bancas
        If wl_carrega Then
            If carrega_bancas() = False Then
                Me.Dispose()
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False when either lookup table comes back empty or loading throws. The binding
    ''' sources are only repointed after both tables loaded.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean
        'limpa tabelas locais
        tbUsuario.Rows.Clear()
        tbBancaStatus.Rows.Clear()

        Try
            exibir_aguardando()

            ' carrega_cadastro_padrao returns a new table, so the Rows.Clear above only empties
            ' the old instance.
            tbUsuario = carrega_cadastro_padrao("usuario", "descricao", "")
            tbBancaStatus = carrega_cadastro_padrao("banca_status", "descricao", "")


            fechar_aguardando()

            ' Both tables must be non-empty, since the grid's user and status columns look their
            ' descriptions up through these bindings.
            If tb_Vazia(tbUsuario) Or tb_Vazia(tbBancaStatus) Then
                erro_comum("Não foi possível carregar tabelas locais.")

                Return False
            End If


            ' The binding sources must be repointed because the fields now reference different
            ' DataTable objects than before.
            UsuarioBindingSource.DataSource = tbUsuario
            BancastatusBindingSource.DataSource = tbBancaStatus


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reloads headers after forcing consistency. Any row whose senha does not match its status
    ''' will therefore already appear here as status 4.
    ''' </summary>
    Public Function carrega_bancas() As Boolean
        tbBancaCabec.Rows.Clear()

        Try
            exibir_aguardando()

            ' Its Boolean result is not checked, so the headers are loaded whether or not the
            ' consistency pass committed.
            consiste_banca()    'força consistência na tabela banca_cabec

            tbBancaCabec = carrega_cadastro_padrao("banca_cabec", "data", "")

            fechar_aguardando()

            ' Rebinding is needed because tbBancaCabec is a new table after every load.
            BancacabecBindingSource.DataSource = tbBancaCabec

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(Err.Description)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Creates a promotion. frmTecladoVirtual reads the stUsuario fields set here and reports
    ''' success through stUsuario.confirma.
    ''' </summary>
    Private Sub navNovaPromocao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navNovaPromocao.LinkClicked
        '*PARA USUARIO COM CONTROLE DE ACESSO parametro exigir usario/senha em cada evento
        If wc_banca_autorizacao = "S" Then
            'verifica acesso
            stUsuario.confirma = False
            stUsuario.cod_tipo_maximo = 50
            stUsuario.permitecancelar = True
            frmTecladoVirtual.ShowDialog()

            If stUsuario.confirma = False Then
                Exit Sub
            End If
        End If

        ' wc_operacao "I" tells frmBancaIncluir to insert, and wl_confirma is set by that dialog
        ' when it saves.
        wl_confirma = False
        wc_operacao = "I"
        frmBancaIncluir.ShowDialog()

        ' The headers are reloaded only after a save, so the new promotion appears in the grid.
        If wl_confirma Then
            carrega_bancas()
        End If
    End Sub

    ''' <summary>
    ''' Edits a promotion's parameters. Rejected promotions are refused, and a credential prompt is
    ''' always required here, whatever wc_banca_autorizacao holds.
    ''' </summary>
    Private Sub navEditarParametros_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditarParametros.LinkClicked
        Dim myRow As DataRow

        'verifica linha da grid
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        Select Case myRow("status")
            Case 4
                mensagem("Atenção!", "Promoções REPROVADAS não podem ser editadas.")
                Exit Sub
        End Select

        myRow = Nothing

        'verifica usuario senha acesso master
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 50
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()

        If stUsuario.confirma = False Then
            Exit Sub
        End If

        wl_confirma = False
        ' wc_operacao "A" makes frmBancaIncluir edit the promotion rather than insert one.
        wc_operacao = "A"
        frmBancaIncluir.ShowDialog()
    End Sub
    ''' <summary>
    ''' Deletes the selected promotion. Its items and its header are removed in one transaction, so
    ''' a failure in either rolls back both.
    ''' </summary>
    Private Sub navExcluirPromocao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navExcluirPromocao.LinkClicked
        Dim myRow As DataRow

        'verifica linha da grid
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        'confirma exclusão
        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        ' The description is shown so the user confirms the exact promotion that the codigo
        ' parameter will remove.
        If confirma("Excluir", "Pode excluir Promoção " & myRow("descricao") & " ?") = False Then
            Exit Sub
        End If

        'exclui do banco
        Dim cmdDeleteCabec As New SqlCommand
        cmdDeleteCabec.Connection = cnLoja
        cmdDeleteCabec.CommandText = "delete from banca_cabec where codigo=@pcodigo"
        cmdDeleteCabec.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdDeleteCabec.Parameters("pcodigo").Value = myRow("codigo")

        Dim cmdDeleteItem As New SqlCommand
        cmdDeleteItem.Connection = cnLoja
        cmdDeleteItem.CommandText = "delete from banca_item where cod_banca=@pcod_banca"
        cmdDeleteItem.Parameters.Add("pcod_banca", SqlDbType.Int)
        cmdDeleteItem.Parameters("pcod_banca").Value = myRow("codigo")

        Dim myTrans As SqlTransaction
        ' Opening the connection and starting the transaction are kept apart from the deletes, so
        ' a failure here needs no rollback.
        Try
            abrir_cnSQL(cnLoja)
            myTrans = cnLoja.BeginTransaction()
            cmdDeleteCabec.Transaction = myTrans
            cmdDeleteItem.Transaction = myTrans
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
        Try
            'exclui do banco
            cmdDeleteItem.ExecuteNonQuery()
            cmdDeleteCabec.ExecuteNonQuery()

            myTrans.Commit()
            fechar_cn(cnLoja)

            carrega_bancas()
        Catch ex As Exception
            myTrans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

        myRow = Nothing
    End Sub
    ''' <summary>
    ''' Edits a promotion's products. An active administrator or supervisor must exist, and status
    ''' must allow it: pending passes, awaiting and rejected are refused, and approved passes only
    ''' when authorization is "N".
    ''' </summary>
    Private Sub navEditarProdutos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEditarProdutos.LinkClicked
        Dim myRow As DataRow

        'verifica linha da grid
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        '*REVISAO OUT/2020
        'não continua caso inexista usuário adm ou sup ativo
        If verifica_usuario_adm_sup_ativo() = False Then
            mensagem("Atenção!", "Para utilizar esta rotina, deve haver um usuário ADMINISTRADOR ou SUPERVISOR DE LOJA cadastrado no sistema.")
            Exit Sub
        End If


        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        Select Case myRow("status")
            ' Empty case: pending promotions fall through to the credential prompt.
            Case 1  'pendente
            Case 2  'aguardando aprovação
                mensagem("Atenção!", "Promoções AGUARDANDO APROVAÇÃO não podem ser editadas.")
                Exit Sub
            Case 3  'aprovado
                '!!!VERIFICA CONTROLE DE ACESSO / INTEGRAÇÃO ONLINE LOJAS / *REVISAO OUT/2020
                If wc_banca_autorizacao = "S" Then
                    mensagem("Atenção!", "Esta promoção foi AUTORIZADA pela RETAGUARDA. Não pode ser editada.")
                    Exit Sub
                End If
            Case 4  'reprovado
                mensagem("Atenção!", "Promoções REPROVADAS não podem ser editadas.")
                Exit Sub
        End Select
        myRow = Nothing

        'verifica usuario senha acesso master
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 50
        stUsuario.permitecancelar = True
        ' The prompt runs only after the status checks have passed, so the user is not asked for
        ' credentials on a promotion that will be refused.
        frmTecladoVirtual.ShowDialog()

        If stUsuario.confirma = False Then
            Exit Sub
        End If

        wc_operacao = "A"
        frmBancaProdutos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the products dialog with wc_operacao "V". No status or credential check is made.
    ''' </summary>
    Private Sub navVisualizarProdutos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVisualizarProdutos.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub

        wc_operacao = "V"
        frmBancaProdutos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Puts an exchanged product back into an approved promotion. It uses the newest unreturned
    ''' exchange sale item of that product from the last seven days, and only when the current sale
    ''' price exceeds the exchange price.
    ''' </summary>
    Private Sub navRetornoTroca_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRetornoTroca.LinkClicked
        If linha_valida(GridView1) = False Then
            mensagem("Atenção!", "Selecione a promoção onde o produto deverá retornar.")
            Exit Sub
        End If

        Dim myRow As DataRow

        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        Select Case myRow("status")
            Case 1, 2, 4   'pendente / aguardando aprovação / reprovado
                mensagem("Atenção!", "Retorno de troca só pode ser feito em promoções com status APROVADO.")
                Exit Sub
        End Select
        myRow = Nothing

        'pede código de produto
        wl_confirma = False
        stTelaConsultaEstoque.buscarproduto = False
        stTelaConsultaEstoque.escolhercortamanho = False
        stConfirma.textformularioproduto = "Código do Produto"
        frmSolicitaCodigoProduto.ShowDialog()
        If wl_confirma = False Then
            Exit Sub
        End If

        'verificação de preços
        Dim wn_precovenda As Single = 0
        Dim wn_precotroca As Single = 0
        Dim wl_encontrou As Boolean = False
        Dim wn_carga As Integer = 0

        Dim cmdPrecoVenda As New SqlCommand
        cmdPrecoVenda.Connection = cnLoja
        cmdPrecoVenda.CommandText = "select modelo_cor.precovenda from modelo_cor inner join produto on modelo_cor.codigo=produto.cod_modelocor where produto.codigo=@pcodigo"
        cmdPrecoVenda.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdPrecoVenda.Parameters("pcodigo").Value = stModelo.cod_produto

        Dim cmdPrecoTroca As New SqlCommand
        cmdPrecoTroca.Connection = cnLoja
        ' Filters on operacao 'E' and retornobanca=0, and orders by codigo descending, so the
        ' first row read is the latest exchange item not yet returned.
        cmdPrecoTroca.CommandText = "select venda_item.codigo,venda_item.precoliquido from venda_item inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo where cod_produto=@pcodigo and operacao='E' and retornobanca=0 and venda_cabec.data>=@pdata order by codigo desc"
        cmdPrecoTroca.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdPrecoTroca.Parameters.Add("pdata", SqlDbType.Date)
        cmdPrecoTroca.Parameters("pcodigo").Value = stModelo.cod_produto
        ' Seven days back from today. Sales dated on or after that day qualify.
        cmdPrecoTroca.Parameters("pdata").Value = Today.AddDays(-7)

        Dim drPrecoTroca As SqlDataReader

        Try
            abrir_cnSQL(cnLoja)
            'tenta encontrar preço de troca
            drPrecoTroca = cmdPrecoTroca.ExecuteReader
            ' Only the first row is used. Its venda_item codigo is kept in wn_carga so
            ' retornar_para_banca can flag that item.
            If drPrecoTroca.Read Then
                wl_encontrou = True
                wn_carga = drPrecoTroca.GetInt32(0)
                wn_precotroca = drPrecoTroca.GetValue(1)
            End If
            drPrecoTroca.Close()

            ' The sale price is fetched only when an exchange item was found.
            If wl_encontrou Then
                'encontrou preço de venda
                wn_precovenda = cmdPrecoVenda.ExecuteScalar
            End If
            cnLoja.Close()

            If wl_encontrou = False Then
                mensagem("Atenção!", "Não existe troca para este produto que possa ser recolocado na promoção de venda.")
                Exit Sub
            End If

            'trata valores e verifica possibilidade de incluir na tabela de itens
            wn_precovenda = Math.Round(wn_precovenda, 2)
            wn_precotroca = Math.Round(wn_precotroca, 2)

            If wn_precovenda = wn_precotroca Then
                mensagem("Atenção!", "Preço de venda atual do produto é igual ao preço utilizado na troca. Produto não pode ser incluído na promoção de venda.")
                Exit Sub
            End If
            ' Example: a sale price of 59.90 and an exchange price of 49.90 pass both checks,
            ' giving a discount of 10.00.
            If wn_precovenda < wn_precotroca Then
                mensagem("Atenção!", "Preço de venda atual do produto é menor que o preço utilizado na troca. Produto não pode ser incluído na promoção de venda.")
                Exit Sub
            End If
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        'confirma inclusão e grava no banco
        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        If retornar_para_banca(wn_precovenda, wn_precotroca, myRow("codigo"), stModelo.cod_produto, wn_carga) Then
            ' Mirrors the database qtde+1 locally. AcceptChanges keeps the row unmodified so the
            ' grid shows the saved state.
            myRow("qtde") = myRow("qtde") + 1
            myRow.AcceptChanges()

            mensagem("Retorno de Produto", "Produto recolocado na promoção com sucesso.")
        End If

        myRow = Nothing
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sends a pending promotion that has products to the remote service. On success it stores the
    ''' returned key, sets status 2 and writes senha as criptografa(2, codigo).
    ''' </summary>
    Private Sub navSolicitarAprovacao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSolicitarAprovacao.LinkClicked
        Dim wn_codigobanca As Integer
        Dim wn_codigousuario As Integer

        If linha_valida(GridView1) = False Then
            mensagem("Atenção!", "Selecione a promoção com status PENDENTE para solicitar aprovação.")
            Exit Sub
        End If

        Dim myRow As DataRow
        Dim dtItens As DataTable
        Dim wn_chave As Integer

        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))

        Select Case myRow("status")
            Case 2, 3, 4   'aguardando aprovação / aprovado / reprovado
                mensagem("Atenção!", "Você só pode Solicitar Aprovação para promoções com status PENDENTE.")
                Exit Sub
        End Select
        ' A promotion with qtde 0 has nothing to approve, so it is refused.
        If myRow("qtde") = 0 Then
            mensagem("Atenção!", "Você só pode Solicitar Aprovação para promoções que contenham produtos.")
            Exit Sub
        End If

        wn_codigobanca = myRow("codigo")
        wn_codigousuario = myRow("cod_usuario")
        If confirma("Solicitação", "Confirma Solicitação de Aprovação para a promoção " & myRow("descricao") & " ?") = False Then
            Exit Sub
        End If

        ' From here on, every exit path closes the waiting indicator before leaving.
        exibir_aguardando()

        'carrega itens
        dtItens = New DataTable("itens")
        Try
            Dim cmdCarga As New SqlCommand
            cmdCarga.Connection = cnLoja
            cmdCarga.CommandText = "select cod_produto,precobruto,precoliquido from banca_item where cod_banca=@pcod_banca"
            cmdCarga.Parameters.Add("pcod_banca", SqlDbType.Int)
            cmdCarga.Parameters("pcod_banca").Value = wn_codigobanca

            Dim daCarga As New SqlDataAdapter(cmdCarga)
            daCarga.Fill(dtItens)
        Catch ex As Exception
            fechar_aguardando()
            erro_comum("Não foi possível carregar os itens da promoção.")
            Exit Sub
        End Try

        'envia solicitação
        wn_chave = 0
        ' With wc_tipoacesso "D" the call goes through WebServiceLocal. Otherwise a SOAP client is
        ' pointed at wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                wn_chave = WebServiceLocal.banca_grava_solicitacao(wn_wregcliente, stLoja.codigo, wn_codigousuario, myRow("descricao"), myRow("qtde"), dtItens)
            Catch ex As Exception
                wn_chave = 0
            End Try
        Else
            Try
                Dim myWEB As New webLordaNor.ServiceNVSoapClient
                Try
                    myWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)

                    wn_chave = myWEB.banca_grava_solicitacao(wn_wregcliente, stLoja.codigo, wn_codigousuario, myRow("descricao"), myRow("qtde"), dtItens)
                Finally
                    ' Abort closes the client channel in every case, including after a successful
                    ' call.
                    myWEB.Abort()
                End Try
            Catch ex As Exception
                wn_chave = 0
            End Try
        End If

        ' A key of 0 covers both exceptions and a service that returned 0, and is treated as a
        ' failed request.
        If wn_chave = 0 Then
            fechar_aguardando()
            erro_comum("Não foi possível solicitar a aprovação. Verifique sua conexão com a internet e/ou tente mais tarde.")
            Exit Sub
        End If

        'grava no banco
        Dim cmdGgrava As New SqlCommand
        cmdGgrava.Connection = cnLoja
        cmdGgrava.CommandText = "update banca_cabec set chaveretaguarda=@pchaveretaguarda,senha=@psenha,status=2 where codigo=@pcodigo"
        cmdGgrava.Parameters.Add("pchaveretaguarda", SqlDbType.Int)
        cmdGgrava.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdGgrava.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdGgrava.Parameters("pchaveretaguarda").Value = wn_chave
        ' The senha is tied to status 2, so consiste_banca accepts the new state.
        cmdGgrava.Parameters("psenha").Value = criptografa(2, wn_codigobanca)
        cmdGgrava.Parameters("pcodigo").Value = wn_codigobanca

        Try
            abrir_cnSQL(cnLoja)
            cmdGgrava.ExecuteNonQuery()
            fechar_cn(cnLoja)
        Catch ex As Exception
            fechar_cn(cnLoja)

            fechar_aguardando()
            erro_comum("Houve um problema na finalização da solicitação. Tente novamente.")
            Exit Sub
        End Try

        'fecha
        myRow("status") = 2
        myRow("chaveretaguarda") = wn_chave
        myRow.AcceptChanges()

        fechar_aguardando()

        myRow = Nothing
    End Sub

    ''' <summary>
    ''' Asks the service for the decision on an awaiting promotion, using its stored key. The
    ''' returned status is written with a matching senha.
    ''' </summary>
    Private Sub navReceberAprovacao_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navReceberAprovacao.LinkClicked
        Dim wn_codigobanca As Integer
        Dim wn_chaveretaguarda As Integer

        If linha_valida(GridView1) = False Then
            mensagem("Atenção!", "Selecione a promoção com status AGUARDANDO para solicitar aprovação.")
            Exit Sub
        End If
        Dim myRow As DataRow

        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        Select Case myRow("status")
            Case 1, 3, 4   'pendente / aprovado / reprovado
                mensagem("Atenção!", "Você só pode Receber Aprovação para promoções com status AGUARDANDO.")
                Exit Sub
        End Select
        ' A key of 0 means the request was never recorded remotely, so there is nothing to query.
        If myRow("chaveretaguarda") = 0 Then
            mensagem("Atenção!", "Esta promoção está sem registro de comunicação com a Retaguarda. Procedimento inválido.")
            Exit Sub
        End If

        wn_codigobanca = myRow("codigo")
        wn_chaveretaguarda = myRow("chaveretaguarda")
        If confirma("Aprovação", "Deseja Receber Aprovação para a promoção " & myRow("descricao") & " ?") = False Then
            Exit Sub
        End If

        exibir_aguardando()

        'envia solicitação
        Dim wn_status As Integer
        wn_status = 0
        If wc_tipoacesso = "D" Then
            Try
                wn_status = WebServiceLocal.banca_receber_aprovacao(wn_wregcliente, wn_chaveretaguarda)
            Catch ex As Exception
                wn_status = 0
            End Try
        Else
            Try
                Dim myWEB As New webLordaNor.ServiceNVSoapClient
                Try
                    myWEB.Endpoint.Address = New EndpointAddress(wc_cnWeb)

                    wn_status = myWEB.banca_receber_aprovacao(wn_wregcliente, wn_chaveretaguarda)
                Finally
                    myWEB.Abort()
                End Try
            Catch ex As Exception
                wn_status = 0
            End Try
        End If

        ' 0 stands for failure, whether from an exception or from the service.
        If wn_status = 0 Then
            fechar_aguardando()
            erro_comum("Não foi possível receber aprovação. Verifique sua conexão com a internet e/ou tente mais tarde.")
            Exit Sub
        End If

        'grava no banco
        Dim cmdGravacabec As New SqlCommand
        cmdGravacabec.Connection = cnLoja
        cmdGravacabec.CommandText = "update banca_cabec set senha=@psenha,status=@pstatus where codigo=@pcodigo"
        cmdGravacabec.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdGravacabec.Parameters.Add("pstatus", SqlDbType.Int)
        cmdGravacabec.Parameters.Add("pcodigo", SqlDbType.Int)
        ' The senha is computed from the returned status, so whatever status the service sends
        ' passes the consistency check.
        cmdGravacabec.Parameters("psenha").Value = criptografa(wn_status, wn_codigobanca)
        cmdGravacabec.Parameters("pstatus").Value = wn_status
        cmdGravacabec.Parameters("pcodigo").Value = wn_codigobanca

        Dim cmdGravaitem As New SqlCommand
        cmdGravaitem.Connection = cnLoja
        cmdGravaitem.CommandText = "update banca_item set utilizado='S' where cod_banca=@pcod_banca"
        cmdGravaitem.Parameters.Add("pcod_banca", SqlDbType.Int)
        cmdGravaitem.Parameters("pcod_banca").Value = wn_codigobanca

        Dim myTrans As SqlTransaction
        Try
            abrir_cnSQL(cnLoja)

            myTrans = cnLoja.BeginTransaction()
            cmdGravacabec.Transaction = myTrans
            cmdGravaitem.Transaction = myTrans
        Catch ex As Exception
            fechar_cn(cnLoja)

            fechar_aguardando()
            erro_comum("Houve um problema na finalização da solicitação. Tente novamente.")
            Exit Sub
        End Try
        Try
            cmdGravacabec.ExecuteNonQuery()
            ' On rejection the items are marked utilizado='S' in the same transaction, matching
            ' what consiste_banca does when it invalidates a promotion.
            If wn_status = 4 Then     'reprovado
                cmdGravaitem.ExecuteNonQuery()
            End If

            myTrans.Commit()
            fechar_cn(cnLoja)

        Catch ex As Exception
            myTrans.Rollback()
            fechar_cn(cnLoja)

            fechar_aguardando()
            erro_comum("Houve um problema na finalização da solicitação. Tente novamente.")
            Exit Sub
        End Try

        'fecha
        myRow("status") = wn_status
        myRow.AcceptChanges()

        fechar_aguardando()

        myRow = Nothing
    End Sub
    ''' <summary>
    ''' Reopens a rejected promotion. Status returns to 1 with a matching senha, and its items go
    ''' back to utilizado='N', undoing the 'S' mark set on rejection.
    ''' </summary>
    Private Sub navStatusPendente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navStatusPendente.LinkClicked
        Dim wn_codigobanca As Integer

        If linha_valida(GridView1) = False Then
            mensagem("Atenção!", "Selecione a promoção com status REPROVADO para atribuir o status PENDENTE.")
            Exit Sub
        End If
        Dim myRow As DataRow

        myRow = tbBancaCabec.Rows(wn_linhadev(GridView1))
        Select Case myRow("status")
            Case 1, 2, 3   'pendente / aguardando aprovação / aprovado
                mensagem("Atenção!", "Apenas promoções com status REPROVADO pode ter o status alterado para PENDENTE.")
                Exit Sub
        End Select

        wn_codigobanca = myRow("codigo")
        If confirma("Status", "Confirma alteração da promoção " & myRow("descricao") & " para status PENDENTE ?") = False Then
            Exit Sub
        End If

        myRow = Nothing

        'grava no banco
        Dim cmdGgrava As New SqlCommand
        cmdGgrava.Connection = cnLoja
        cmdGgrava.CommandText = "update banca_cabec set status=1,senha=@psenha where codigo=@pcodigo"
        cmdGgrava.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdGgrava.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdGgravaitem As New SqlCommand
        cmdGgravaitem.Connection = cnLoja
        cmdGgravaitem.CommandText = "update banca_item set utilizado='N' where cod_banca=@pcod_banca"
        cmdGgravaitem.Parameters.Add("pcod_banca", SqlDbType.Int)

        Dim myTrans As SqlTransaction
        Try
            abrir_cnSQL(cnLoja)
            myTrans = cnLoja.BeginTransaction()

            cmdGgrava.Transaction = myTrans
            cmdGgravaitem.Transaction = myTrans
        Catch ex As Exception
            fechar_cn(cnLoja)
            ' Failures in this handler end it without showing an error message.
            Exit Sub
        End Try
        Try
            ' Both updates run in one transaction, so the header and its items change together.
            cmdGgrava.Parameters("psenha").Value = criptografa(1, wn_codigobanca)
            cmdGgrava.Parameters("pcodigo").Value = wn_codigobanca
            cmdGgrava.ExecuteNonQuery()

            'grava flag na tabela banca_item
            cmdGgravaitem.Parameters("pcod_banca").Value = wn_codigobanca
            cmdGgravaitem.ExecuteNonQuery()

            myTrans.Commit()
            fechar_cn(cnLoja)

            ' The grid row is looked up again by the current selection, because myRow was cleared
            ' earlier.
            tbBancaCabec.Rows(wn_linhadev(GridView1))("status") = 1
            tbBancaCabec.AcceptChanges()
        Catch ex As Exception
            myTrans.Rollback()
            fechar_cn(cnLoja)

            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the exchanged item was added back. Three writes share one transaction:
    ''' header qtde+1, a new item, and retornobanca=1 on the sale item.
    ''' </summary>
    Function retornar_para_banca(wn_precopadrao As Single, wn_precoentrada As Single, wn_codigobanca As Integer, wn_codigoproduto As Integer, wn_codigovendaitem As Integer) As Boolean
        If confirma("Salvar", "Confirma a retorno no produto " & stModelo.descr_modelo & " para promoção de venda ?") = False Then
            Return False
        End If

        Dim cmdUpdatePromocao As New SqlCommand
        cmdUpdatePromocao.Connection = cnLoja
        cmdUpdatePromocao.CommandText = "update banca_cabec set qtde=qtde+1 where codigo=@pcodigo"
        cmdUpdatePromocao.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdUpdatePromocao.Parameters("pcodigo").Value = wn_codigobanca

        Dim cmdInsereProduto As New SqlCommand
        cmdInsereProduto.Connection = cnLoja
        ' The new item goes in with utilizado 'N', like items of a pending promotion.
        cmdInsereProduto.CommandText = "insert into banca_item (cod_banca,cod_produto,precobruto,desconto,precoliquido,utilizado) values (@pcod_banca,@pcod_produto,@pprecobruto,@pdesconto,@pprecoliquido,'N')"
        cmdInsereProduto.Parameters.Add("pcod_banca", SqlDbType.Int)
        cmdInsereProduto.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsereProduto.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        cmdInsereProduto.Parameters.Add("pdesconto", SqlDbType.Decimal)
        cmdInsereProduto.Parameters.Add("pprecoliquido", SqlDbType.Decimal)

        Dim cmdUpdateItem As New SqlCommand
        cmdUpdateItem.Connection = cnLoja
        cmdUpdateItem.CommandText = "update venda_item set retornobanca=1 where codigo=@pcodigo"
        cmdUpdateItem.Parameters.Add("pcodigo", SqlDbType.Int)
        ' wn_codigovendaitem is the venda_item codigo read in navRetornoTroca.
        cmdUpdateItem.Parameters("pcodigo").Value = wn_codigovendaitem


        Dim myTrans As SqlTransaction
        Try
            abrir_cnSQL(cnLoja)
            myTrans = cnLoja.BeginTransaction()

            cmdUpdatePromocao.Transaction = myTrans
            cmdInsereProduto.Transaction = myTrans
            cmdUpdateItem.Transaction = myTrans
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)

            Return False
        End Try
        Try
            cmdUpdatePromocao.ExecuteNonQuery()

            cmdInsereProduto.Parameters("pcod_banca").Value = wn_codigobanca
            cmdInsereProduto.Parameters("pcod_produto").Value = wn_codigoproduto
            cmdInsereProduto.Parameters("pprecobruto").Value = wn_precopadrao
            ' precobruto is the current price and precoliquido the exchange price. Example: 59.90
            ' and 49.90 store a desconto of 10.00.
            cmdInsereProduto.Parameters("pdesconto").Value = Math.Round(wn_precopadrao - wn_precoentrada, 2)
            cmdInsereProduto.Parameters("pprecoliquido").Value = wn_precoentrada
            cmdInsereProduto.ExecuteNonQuery()

            ' Setting retornobanca=1 removes this sale item from the retornobanca=0 search, so the
            ' same exchange cannot be returned twice.
            cmdUpdateItem.ExecuteNonQuery()

            myTrans.Commit()
            fechar_cn(cnLoja)

            Return True
        Catch ex As Exception
            myTrans.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the stored status when its senha matches criptografa(status, codigo), 0 when it does
    ''' not, and 3 when reading fails.
    ''' </summary>
    Function verifica_status_banca(wn_codigobanca As Integer) As Integer
        Dim cmdVerifica As New SqlCommand
        cmdVerifica.Connection = cnLoja
        cmdVerifica.CommandText = "select status,senha from banca_cabec where codigo=@pcodigo"
        cmdVerifica.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdVerifica.Parameters("pcodigo").Value = wn_codigobanca

        Dim wn_ret As Integer = 3       'ret=3 ERRO EXECUÇÃO
        Dim drVerifica As SqlDataReader
        Dim wn_pstatus As Integer = 0
        Dim wc_psenha As String = ""

        Try
            abrir_cnSQL(cnLoja)

            drVerifica = cmdVerifica.ExecuteReader
            ' With no matching row, status stays 0 and senha stays empty before the comparison.
            If drVerifica.Read Then
                wn_pstatus = drVerifica.GetInt32(0)
                wc_psenha = drVerifica.GetString(1)
            End If
            drVerifica.Close()

            fechar_cn(cnLoja)

            If wc_psenha = criptografa(wn_pstatus, wn_codigobanca) Then
                wn_ret = wn_pstatus
            Else
                wn_ret = 0                'ret=0 ERRO PROCEDIMENTO
            End If
        Catch ex As Exception
            fechar_cn(cnLoja)
            wn_ret = 3
        End Try

        Return wn_ret
    End Function

    ''' <summary>
    ''' Reads loja.banca_autorizacao and compares it with the encrypted forms of "N" and "S", keyed
    ''' by strzeron(stLoja.codigo, 4). Anything else, or any error, gives "X".
    ''' </summary>
    Function verifica_banca_autorizacao() As String
        Dim cmdVerifica As New SqlCommand
        cmdVerifica.Connection = cnLoja
        cmdVerifica.CommandText = "select banca_autorizacao from loja"

        Dim wc_ret As String = "X"       'ret=X ERRO EXECUÇÃO
        Dim wc_pstatus As String = ""

        Try
            abrir_cnSQL(cnLoja)

            ' ExecuteScalar takes the first column of the first row, so only one loja row is
            ' checked.
            wc_pstatus = cmdVerifica.ExecuteScalar
            fechar_cn(cnLoja)

            If wc_pstatus = criptografa("N", strzeron(stLoja.codigo, 4)) Then
                wc_ret = "N"
            Else
                If wc_pstatus = criptografa("S", strzeron(stLoja.codigo, 4)) Then
                    wc_ret = "S"
                Else
                    wc_ret = "X"                'ret=X ERRO PROCEDIMENTO
                End If
            End If
        Catch ex As Exception
            fechar_cn(cnLoja)
            wc_ret = "X"
        End Try

        Return wc_ret
    End Function

    ''' <summary>
    ''' In one transaction, checks every header's senha against criptografa(status, codigo). Each
    ''' mismatch is set to status 4 with a matching senha, and its items are marked utilizado='S'.
    ''' </summary>
    Function consiste_banca() As Boolean
        Dim dtBancas As New DataTable
        Dim daBancas As SqlDataAdapter

        Dim cmdCarrega As New SqlCommand
        cmdCarrega.Connection = cnLoja
        cmdCarrega.CommandText = "select codigo,status,senha from banca_cabec"

        Dim cmdGrava As New SqlCommand
        cmdGrava.Connection = cnLoja
        cmdGrava.CommandText = "update banca_cabec set status=4,senha=@psenha where codigo=@pcodigo"
        cmdGrava.Parameters.Add("psenha", SqlDbType.VarChar)
        cmdGrava.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdGravaitem As New SqlCommand
        cmdGravaitem.Connection = cnLoja
        cmdGravaitem.CommandText = "update banca_item set utilizado='S' where cod_banca=@pcod_banca"
        cmdGravaitem.Parameters.Add("pcod_banca", SqlDbType.Int)

        Dim myTrans As SqlTransaction
        Try
            abrir_cnSQL(cnLoja)

            myTrans = cnLoja.BeginTransaction()
            ' SqlClient requires every command run on a connection with an open transaction to
            ' carry that transaction, including this read.
            cmdCarrega.Transaction = myTrans
            cmdGrava.Transaction = myTrans
            cmdGravaitem.Transaction = myTrans
        Catch ex As Exception
            fechar_cn(cnLoja)

            Return False
        End Try
        Try
            'carrega bancas
            daBancas = New SqlDataAdapter(cmdCarrega)
            daBancas.Fill(dtBancas)
            For n = 0 To dtBancas.Rows.Count - 1
                Dim myRow As DataRow
                myRow = dtBancas.Rows(n)

                'se status gravado no banco diferente do registro inválido, atualiza
                If (myRow("senha") <> criptografa(myRow("status"), myRow("codigo"))) Then
                    cmdGrava.Parameters("psenha").Value = criptografa(4, myRow("codigo"))   '4=inválido
                    cmdGrava.Parameters("pcodigo").Value = myRow("codigo")
                    cmdGrava.ExecuteNonQuery()

                    cmdGravaitem.Parameters("pcod_banca").Value = myRow("codigo")
                    cmdGravaitem.ExecuteNonQuery()
                End If

                myRow = Nothing
            Next

            myTrans.Commit()
            fechar_cn(cnLoja)

            Return True
        Catch ex As Exception
            ' Any error rolls back every correction made in this pass and returns False.
            myTrans.Rollback()
            fechar_cn(cnLoja)

            Return False
        End Try
    End Function
End Class
End Namespace
