' Records a store-placed order and checks the freight for an order value. frmMP_GravarPedido takes
' the order header from the first row of tbPai and the items from tbFilho. Inside one SQL
' transaction it inserts the header, a status history row, the inserted or updated customer and
' one line per matched product. frmMarketplace_PedidosLojas_VerificarFrete finds the freight band
' that contains an order value. Both return a one-row DataTable and report failure through
' vf=False and mensagem rather than by throwing, so callers must test vf before reading codigo,
' codigocliente or valorfrete.
Imports DalreNix.Rotinas
Imports DalreNix.WebService
Imports System.Data.SqlClient
Imports DalreNix.WebServiceApi

Namespace DalreNix
Partial Module WebServiceLocal

    Function frmMP_GravarPedido(wn_registro As Integer, wn_codigoloja As Integer, wn_usuario As Integer, wn_codigocliente As Integer, tbPai As DataTable, tbFilho As DataTable) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' The table is pre-filled with failure defaults (vf False, codes 0), so every return path
        ' hands back exactly one row.
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", Type.GetType("System.String"))
        tbRetorno.Columns.Add("vf", Type.GetType("System.Boolean"))
        tbRetorno.Columns.Add("codigo", Type.GetType("System.Int32"))
        tbRetorno.Columns.Add("codigocliente", Type.GetType("System.Int32"))
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = False
        tbRetorno.Rows(0)("codigo") = 0
        tbRetorno.Rows(0)("codigocliente") = 0

        ' ExecuteScalar takes the first column of the first row of mp_parametros; the value
        ' becomes the order's cod_canal.
        Dim cmdVerificarCanal As New SqlClient.SqlCommand
        cmdVerificarCanal.Connection = cn
        cmdVerificarCanal.CommandText = "select CanalLojas from mp_parametros"

        Dim cmdGravarPedido As New SqlClient.SqlCommand
        cmdGravarPedido.Connection = cn
        ' pedidoentrelojas is fixed at 1. The trailing select cast(scope_identity() as int) makes
        ' ExecuteScalar return the identity of the row just inserted, which becomes the key for
        ' the history row and every item row.
        cmdGravarPedido.CommandText = "insert into mp_pedido (pedidoentrelojas,idplugg,original_id,dtcompra,dtintegracao,cod_canal,conta_canal,cod_status," & _
                                      "vlsubtotal,vlfrete,vldesconto,vloutras,vltotal,fcpf,fnome,fendereco,fnumero,fcomplemento,fbairro,fcidade,festado,fcep,fddd,ffone," & _
                                      "enome,eendereco,enumero,ecomplemento,ebairro,ecidade,eestado,ecep,eddd,efone," & _
                                      "cnpj,ie,descrtipoentrega,cod_loja) values (1," & _
                                      "@pidplugg,@poriginal_id,@pdtcompra,@pdtintegracao,@pcod_canal,@pconta_canal,@pcod_status," & _
                                      "@pvlsubtotal,@pvlfrete,@pvldesconto,@pvloutras,@pvltotal,@pfcpf,@pfnome,@pfendereco,@pfnumero,@pfcomplemento,@pfbairro,@pfcidade,@pfestado,@pfcep,@pfddd,@pffone," & _
                                      "@penome,@peendereco,@penumero,@pecomplemento,@pebairro,@pecidade,@peestado,@pecep,@peddd,@pefone," & _
                                      "@pcnpj,@pie,@pdescrtipoentrega,@pcod_loja); select cast(scope_identity() as int)"
        ' Names are given without the at sign; SqlClient matches them to the @ placeholders in the
        ' text. No sizes are set, so sizes are inferred from each assigned value.
        cmdGravarPedido.Parameters.Add("pidplugg", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("poriginal_id", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pdtcompra", SqlDbType.Date)
        cmdGravarPedido.Parameters.Add("pdtintegracao", SqlDbType.Date)
        cmdGravarPedido.Parameters.Add("pcod_canal", SqlDbType.Int)
        cmdGravarPedido.Parameters.Add("pconta_canal", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdGravarPedido.Parameters.Add("pvlsubtotal", SqlDbType.Decimal)
        cmdGravarPedido.Parameters.Add("pvlfrete", SqlDbType.Decimal)
        cmdGravarPedido.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmdGravarPedido.Parameters.Add("pvloutras", SqlDbType.Decimal)
        cmdGravarPedido.Parameters.Add("pvltotal", SqlDbType.Decimal)
        cmdGravarPedido.Parameters.Add("pfcpf", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfnome", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfendereco", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfnumero", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfcomplemento", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfbairro", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfcidade", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfestado", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfcep", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pfddd", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pffone", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("penome", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("peendereco", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("penumero", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pecomplemento", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pebairro", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pecidade", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("peestado", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pecep", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("peddd", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pefone", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pie", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pdescrtipoentrega", SqlDbType.VarChar)
        cmdGravarPedido.Parameters.Add("pcod_loja", SqlDbType.Int)

        ' Only the first row of tbPai is used; any further rows are ignored.
        With tbPai.Rows(0)
            cmdGravarPedido.Parameters("pidplugg").Value = .Item("idplugg")
            cmdGravarPedido.Parameters("poriginal_id").Value = .Item("original_id")

            cmdGravarPedido.Parameters("pdtcompra").Value = .Item("dtcompra")
            ' The integration date is the server's current date, not an input column; the Date
            ' type keeps no time of day.
            cmdGravarPedido.Parameters("pdtintegracao").Value = Today

            ' conta_canal, cnpj and descrtipoentrega are optional columns. When one is absent, an
            ' empty string is stored rather than DBNull.
            If (tbPai.Columns.Contains("conta_canal")) Then
                cmdGravarPedido.Parameters("pconta_canal").Value = .Item("conta_canal")
            Else
                cmdGravarPedido.Parameters("pconta_canal").Value = ""
            End If
            cmdGravarPedido.Parameters("pcod_status").Value = .Item("cod_status")

            cmdGravarPedido.Parameters("pvlsubtotal").Value = .Item("vlsubtotal")
            cmdGravarPedido.Parameters("pvlfrete").Value = .Item("vlfrete")
            cmdGravarPedido.Parameters("pvldesconto").Value = .Item("vldesconto")
            cmdGravarPedido.Parameters("pvloutras").Value = .Item("vloutras")
            cmdGravarPedido.Parameters("pvltotal").Value = .Item("vltotal")

            cmdGravarPedido.Parameters("pfcpf").Value = .Item("fcpf")
            cmdGravarPedido.Parameters("pfnome").Value = .Item("fnome")
            cmdGravarPedido.Parameters("pfendereco").Value = .Item("fendereco")
            cmdGravarPedido.Parameters("pfnumero").Value = .Item("fnumero")
            cmdGravarPedido.Parameters("pfcomplemento").Value = .Item("fcomplemento")
            cmdGravarPedido.Parameters("pfbairro").Value = .Item("fbairro")
            cmdGravarPedido.Parameters("pfcidade").Value = .Item("fcidade")
            cmdGravarPedido.Parameters("pfestado").Value = .Item("festado")
            cmdGravarPedido.Parameters("pfcep").Value = .Item("fcep")
            cmdGravarPedido.Parameters("pfddd").Value = .Item("fddd")
            cmdGravarPedido.Parameters("pffone").Value = .Item("ffone")

            cmdGravarPedido.Parameters("penome").Value = .Item("enome")
            cmdGravarPedido.Parameters("peendereco").Value = .Item("eendereco")
            cmdGravarPedido.Parameters("penumero").Value = .Item("enumero")
            cmdGravarPedido.Parameters("pecomplemento").Value = .Item("ecomplemento")
            cmdGravarPedido.Parameters("pebairro").Value = .Item("ebairro")
            cmdGravarPedido.Parameters("pecidade").Value = .Item("ecidade")
            cmdGravarPedido.Parameters("peestado").Value = .Item("eestado")
            cmdGravarPedido.Parameters("pecep").Value = .Item("ecep")
            cmdGravarPedido.Parameters("peddd").Value = .Item("eddd")
            cmdGravarPedido.Parameters("pefone").Value = .Item("efone")

            ' ie is read only when cnpj exists, so a tbPai with cnpj but no ie column throws here.
            If (tbPai.Columns.Contains("cnpj")) Then
                cmdGravarPedido.Parameters("pcnpj").Value = .Item("cnpj")
                cmdGravarPedido.Parameters("pie").Value = .Item("ie")
            Else
                cmdGravarPedido.Parameters("pcnpj").Value = ""
                cmdGravarPedido.Parameters("pie").Value = ""
            End If

            If (tbPai.Columns.Contains("descrtipoentrega")) Then
                cmdGravarPedido.Parameters("pdescrtipoentrega").Value = .Item("descrtipoentrega")
            Else
                cmdGravarPedido.Parameters("pdescrtipoentrega").Value = ""
            End If
            ' The store comes from the argument, never from tbPai.
            cmdGravarPedido.Parameters("pcod_loja").Value = wn_codigoloja

        End With

        ' pcod_pedido is left unset here and is filled per item inside the loop, once the header
        ' insert has produced the order key.
        Dim cmdGravarPedidoItem As New SqlClient.SqlCommand
        cmdGravarPedidoItem.Connection = cn
        cmdGravarPedidoItem.CommandText = "insert into mp_pedidoitem (cod_pedido,cod_produto,cod_modelo,sku,descricao,qtd,preco,cornet,tamanhonet) values (@pcod_pedido,@pcod_produto,@pcod_modelo,@psku,@pdescricao,@pqtd,@ppreco,@pcornet,@ptamanhonet)"
        cmdGravarPedidoItem.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdGravarPedidoItem.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdGravarPedidoItem.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdGravarPedidoItem.Parameters.Add("psku", SqlDbType.VarChar)
        cmdGravarPedidoItem.Parameters.Add("pdescricao", SqlDbType.VarChar)
        cmdGravarPedidoItem.Parameters.Add("pqtd", SqlDbType.Int)
        cmdGravarPedidoItem.Parameters.Add("ppreco", SqlDbType.Decimal)
        cmdGravarPedidoItem.Parameters.Add("pcornet", SqlDbType.VarChar)
        cmdGravarPedidoItem.Parameters.Add("ptamanhonet", SqlDbType.VarChar)

        ' The history entry records a move from status 0 to status 0 with a fixed observation,
        ' stamped by wn_usuario and today's date. Only pcod_pedido waits for the header insert.
        Dim cmdGravarStatusHistorico As New SqlClient.SqlCommand
        cmdGravarStatusHistorico.Connection = cn
        cmdGravarStatusHistorico.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cmdGravarStatusHistorico.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdGravarStatusHistorico.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdGravarStatusHistorico.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmdGravarStatusHistorico.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cmdGravarStatusHistorico.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmdGravarStatusHistorico.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdGravarStatusHistorico.Parameters("pcod_usuario").Value = wn_usuario
        cmdGravarStatusHistorico.Parameters("pcod_statusde").Value = 0
        cmdGravarStatusHistorico.Parameters("pcod_statuspara").Value = 0
        cmdGravarStatusHistorico.Parameters("pdtmovimento").Value = Today
        cmdGravarStatusHistorico.Parameters("pobs").Value = "PEDIDO GERADO EM LOJA"

        ' The inner joins mean a product missing its modelo_cor, modelo or tamanho row returns
        ' nothing. Columns come back in this order: codbarras (used as sku), cod_modelo, cor_aux,
        ' size description, model description. The reads below depend on that order.
        Dim cmdRecuperarDadosProduto As New SqlClient.SqlCommand
        cmdRecuperarDadosProduto.Connection = cn
        cmdRecuperarDadosProduto.CommandText = "select produto.codbarras,modelo_cor.cod_modelo,modelo_cor.cor_aux,tamanho.descricao,modelo.descricao as descricao_modelo from produto " &
                                               "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo " &
                                               "inner join modelo on modelo_cor.cod_modelo=modelo.codigo " &
                                               "inner join tamanho on produto.cod_tamanho=tamanho.codigo " &
                                               "where produto.codigo=@pcodigo"
        cmdRecuperarDadosProduto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdGravarDadosCliente As New SqlClient.SqlCommand
        cmdGravarDadosCliente.Connection = cn
        ' Two shapes of the same command. The insert sets codpessoa, cpf and the registration
        ' store, user and time. The update leaves cpf and those registration fields untouched and
        ' changes only name, address and phone.
        If (wn_codigocliente = 0) Then 'não existe codigo de cliente preenchido, inclusão de dados do cliente
            cmdGravarDadosCliente.CommandText = "insert into clientes (nome,codpessoa,cpf,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,fonecelular,datacadastro,cod_lojacadastro,cod_usuariocadastro) values (@pnome,@pcodpessoa,@pcpf,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado,@pfonecelular,@pdatacadastro,@pcod_lojacadastro,@pcod_usuariocadastro)"
            cmdGravarDadosCliente.Parameters.Add("pnome", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcodpessoa", SqlDbType.Int)
            cmdGravarDadosCliente.Parameters.Add("pcpf", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcep", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("plogradouro", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pnumero", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcomplemento", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pbairro", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcidade", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pestado", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pfonecelular", SqlDbType.VarChar)
            ' SmallDateTime keeps minute precision, so Now is stored rounded to the minute.
            cmdGravarDadosCliente.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
            cmdGravarDadosCliente.Parameters.Add("pcod_lojacadastro", SqlDbType.Int)
            cmdGravarDadosCliente.Parameters.Add("pcod_usuariocadastro", SqlDbType.Int)

            With tbPai.Rows(0)
                cmdGravarDadosCliente.Parameters("pnome").Value = .Item("fnome")
                ' New customers always get codpessoa 1.
                cmdGravarDadosCliente.Parameters("pcodpessoa").Value = 1
                cmdGravarDadosCliente.Parameters("pcpf").Value = .Item("fcpf")
                cmdGravarDadosCliente.Parameters("pcep").Value = .Item("fcep")
                cmdGravarDadosCliente.Parameters("ptipologradouro").Value = .Item("ftipologradouro")
                cmdGravarDadosCliente.Parameters("plogradouro").Value = .Item("flogradouro")
                cmdGravarDadosCliente.Parameters("pnumero").Value = .Item("fnumero")
                cmdGravarDadosCliente.Parameters("pcomplemento").Value = .Item("fcomplemento")
                cmdGravarDadosCliente.Parameters("pbairro").Value = .Item("fbairro")
                cmdGravarDadosCliente.Parameters("pcidade").Value = .Item("fcidade")
                cmdGravarDadosCliente.Parameters("pestado").Value = .Item("festado")
                cmdGravarDadosCliente.Parameters("pfonecelular").Value = .Item("ffone")
                cmdGravarDadosCliente.Parameters("pdatacadastro").Value = Now
                cmdGravarDadosCliente.Parameters("pcod_lojacadastro").Value = wn_codigoloja
                cmdGravarDadosCliente.Parameters("pcod_usuariocadastro").Value = wn_usuario
            End With

        Else

            ' The key is the caller's wn_codigocliente. If no row has that codigo, the update
            ' affects nothing and raises no error.
            cmdGravarDadosCliente.CommandText = "update clientes set nome=@pnome,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,fonecelular=@pfonecelular where codigo=@pcodigo"
            cmdGravarDadosCliente.Parameters.Add("pnome", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcep", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("plogradouro", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pnumero", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcomplemento", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pbairro", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcidade", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pestado", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pfonecelular", SqlDbType.VarChar)
            cmdGravarDadosCliente.Parameters.Add("pcodigo", SqlDbType.Int)

            With tbPai.Rows(0)
                cmdGravarDadosCliente.Parameters("pnome").Value = .Item("fnome")
                cmdGravarDadosCliente.Parameters("pcep").Value = .Item("fcep")
                cmdGravarDadosCliente.Parameters("ptipologradouro").Value = .Item("ftipologradouro")
                cmdGravarDadosCliente.Parameters("plogradouro").Value = .Item("flogradouro")
                cmdGravarDadosCliente.Parameters("pnumero").Value = .Item("fnumero")
                cmdGravarDadosCliente.Parameters("pcomplemento").Value = .Item("fcomplemento")
                cmdGravarDadosCliente.Parameters("pbairro").Value = .Item("fbairro")
                cmdGravarDadosCliente.Parameters("pcidade").Value = .Item("fcidade")
                cmdGravarDadosCliente.Parameters("pestado").Value = .Item("festado")
                cmdGravarDadosCliente.Parameters("pfonecelular").Value = .Item("ffone")
                cmdGravarDadosCliente.Parameters("pcodigo").Value = wn_codigocliente
            End With

        End If

        ' Finds the customer key after an insert by cpf, taking the highest codigo when several
        ' customers share the cpf. It runs in the same transaction, so it sees the row inserted
        ' moments earlier.
        Dim cmdRecuperarCodigoCliente As New SqlClient.SqlCommand
        cmdRecuperarCodigoCliente.Connection = cn
        cmdRecuperarCodigoCliente.CommandText = "select top 1 codigo from clientes where cpf=@pcpf order by codigo desc"
        cmdRecuperarCodigoCliente.Parameters.Add("pcpf", SqlDbType.VarChar)
        cmdRecuperarCodigoCliente.Parameters("pcpf").Value = tbPai.Rows(0).Item("fcpf")

        ' These hold the last product read. They are declared outside the loop, so the lida flag
        ' is what stops a product that was not found from reusing the previous item's values.
        Dim wn_codigopedido As Integer = 0
        Dim i As Integer
        Dim wc_sku As String = ""
        Dim wn_modelo As Integer = 0
        Dim wc_cor As String = ""
        Dim wc_tamanho As String = ""
        Dim wc_descricao As String = ""
        Dim tran As SqlClient.SqlTransaction

        ' Opening and starting the transaction get their own Try, so a connection failure returns
        ' a fixed message before anything is written.
        Try
            Call abrir_cnSQL(cn)
            tran = cn.BeginTransaction()
            ' SqlClient refuses to run a command on a connection with a pending local transaction
            ' unless the command is enlisted, so every command gets tran.
            cmdVerificarCanal.Transaction = tran
            cmdGravarPedido.Transaction = tran
            cmdGravarPedidoItem.Transaction = tran
            cmdGravarStatusHistorico.Transaction = tran
            cmdRecuperarDadosProduto.Transaction = tran
            cmdGravarDadosCliente.Transaction = tran
            cmdRecuperarCodigoCliente.Transaction = tran
        Catch ex As Exception
            fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        Try

            ' The order of steps matters. The channel is needed for the header, and the header
            ' insert yields the order key that the history and item inserts need. The customer
            ' code is read only after the customer write. Any exception rolls back all of it.
            Dim wn_canal As Integer = cmdVerificarCanal.ExecuteScalar()

            cmdGravarPedido.Parameters("pcod_canal").Value = wn_canal
            ' ExecuteScalar returns Object; it is converted implicitly to Integer here and for
            ' wn_canal above.
            wn_codigopedido = cmdGravarPedido.ExecuteScalar()

            cmdGravarStatusHistorico.Parameters("pcod_pedido").Value = wn_codigopedido
            cmdGravarStatusHistorico.ExecuteNonQuery()

            cmdGravarDadosCliente.ExecuteNonQuery()

            ' An empty tbFilho still commits an order with its history and customer row but no
            ' items.
            For i = 0 To tbFilho.Rows.Count - 1
                With tbFilho.Rows(i)

                    cmdRecuperarDadosProduto.Parameters("pcodigo").Value = .Item("codigo")
                    Dim reader As SqlDataReader
                    ' The reader is closed before cmdGravarPedidoItem runs, because an open reader
                    ' blocks other commands on the same connection.
                    reader = cmdRecuperarDadosProduto.ExecuteReader()
                    Dim lida As Boolean = False
                    If (reader.Read()) Then
                        lida = True
                        ' GetString and GetInt32 throw on a NULL column, which sends control to
                        ' the Catch and rolls back the whole order.
                        wc_sku = reader.GetString(0)
                        wn_modelo = reader.GetInt32(1)
                        wc_cor = reader.GetString(2)
                        wc_tamanho = reader.GetString(3)
                        wc_descricao = reader.GetString(4)
                    End If
                    reader.Close()

                    ' Items whose product was not found are skipped without error, so the saved
                    ' order can have fewer lines than tbFilho.
                    If (lida = True) Then
                        cmdGravarPedidoItem.Parameters("pcod_pedido").Value = wn_codigopedido
                        cmdGravarPedidoItem.Parameters("pcod_produto").Value = .Item("codigo")
                        cmdGravarPedidoItem.Parameters("pcod_modelo").Value = wn_modelo
                        cmdGravarPedidoItem.Parameters("psku").Value = wc_sku
                        cmdGravarPedidoItem.Parameters("pdescricao").Value = wc_descricao
                        cmdGravarPedidoItem.Parameters("pqtd").Value = .Item("qtd")
                        cmdGravarPedidoItem.Parameters("ppreco").Value = .Item("preco")
                        ' Mid keeps the first 20 characters: a 25-character color is stored as its
                        ' first 20, and a shorter one is stored unchanged.
                        cmdGravarPedidoItem.Parameters("pcornet").Value = Mid(wc_cor, 1, 20)
                        cmdGravarPedidoItem.Parameters("ptamanhonet").Value = wc_tamanho
                        cmdGravarPedidoItem.ExecuteNonQuery()
                    End If

                End With

            Next i

            ' An existing customer keeps the code passed in; only a new one is looked up by cpf.
            If (wn_codigocliente = 0) Then
                wn_codigocliente = cmdRecuperarCodigoCliente.ExecuteScalar()
            End If

            ' Commit comes before the success fields are set, so vf True is only reported after
            ' the data is durable.
            tran.Commit()
            fechar_cn(cn)
            'por fim, retorna mensagem de sucesso
            tbRetorno.Rows(0)("mensagem") = ""
            tbRetorno.Rows(0)("vf") = True
            tbRetorno.Rows(0)("codigo") = wn_codigopedido
            tbRetorno.Rows(0)("codigocliente") = wn_codigocliente

        Catch ex As Exception

            ' Rollback can itself fail, for example when the connection has dropped. The inner
            ' Catch then replaces the original error text with a generic connection message.
            ' codigocliente stays 0 on both failure paths because it is only set on success.
            Try
                tran.Rollback()
                fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = ex.Message
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
            Catch exa As Exception
                tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("codigo") = 0
                fechar_cn(cn)
            End Try

        End Try

        Return tbRetorno

    End Function

    ''' <summary>
    ''' wn_valorpedido is a Single but is bound to a Decimal parameter. The band match is inclusive
    ''' at both ends: with faixainicio 100 and faixafinal 200, values 100, 150 and 200 all match.
    ''' </summary>
    Function frmMarketplace_PedidosLojas_VerificarFrete(wn_registro As Integer, wn_valorpedido As Single) As DataTable

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' vf starts True and is only turned False when no band matches or the query fails.
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("mensagem", Type.GetType("System.String"))
        tbRetorno.Columns.Add("vf", Type.GetType("System.Boolean"))
        tbRetorno.Columns.Add("valorfrete", Type.GetType("System.Single"))
        tbRetorno.Rows.Add()
        tbRetorno.Rows(0)("mensagem") = ""
        tbRetorno.Rows(0)("vf") = True
        tbRetorno.Rows(0)("valorfrete") = 0

        Dim cmdConsultarFreteInterno As New SqlClient.SqlCommand
        cmdConsultarFreteInterno.Connection = cn
        ' Every column is fetched, but only valorfrete is read. Without an order by, the row
        ' chosen when bands overlap is whichever the server returns first.
        cmdConsultarFreteInterno.CommandText = "select * from mp_fretepedidointerno where @pvalor>=faixainicio and @pvalor<=faixafinal"
        cmdConsultarFreteInterno.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdConsultarFreteInterno.Parameters("pvalor").Value = wn_valorpedido
        Dim adpConsultarFreteInterno As SqlClient.SqlDataAdapter
        Dim tbConsultarFreteInterno As New DataTable("aux")
        Try

            ' The connection is never opened explicitly; SqlDataAdapter.Fill opens a closed
            ' connection for the query and closes it again.
            adpConsultarFreteInterno = New SqlClient.SqlDataAdapter(cmdConsultarFreteInterno)
            adpConsultarFreteInterno.Fill(tbConsultarFreteInterno)
            ' An order value outside every band is refused with vf False and freight 0.
            If (tbConsultarFreteInterno.Rows.Count = 0) Then

                tbRetorno.Rows(0)("mensagem") = "Não pode ser enviado pedido com este valor."
                tbRetorno.Rows(0)("vf") = False
                tbRetorno.Rows(0)("valorfrete") = 0

            Else

                tbRetorno.Rows(0)("mensagem") = ""
                tbRetorno.Rows(0)("vf") = True
                tbRetorno.Rows(0)("valorfrete") = tbConsultarFreteInterno.Rows(0)("valorfrete")

            End If

        Catch ex As Exception

            ' Err.Description carries the message of the exception just caught.
            tbRetorno.Rows(0)("mensagem") = Err.Description
            tbRetorno.Rows(0)("vf") = False
            tbRetorno.Rows(0)("valorfrete") = 0

        End Try

        Return tbRetorno

    End Function

End Module
End Namespace
