' Data access for transfers of stock between stores, run against the SQL Server database that
' string_conexao selects for the given registry number. Read functions fill a DataTable through a
' SqlDataAdapter, which opens and closes the connection by itself. On any error they return the
' same table with all columns removed, so callers can tell a failure (no columns) from an empty
' result (columns, no rows). The save and delete functions open the connection with abrir_cnSQL,
' run every statement in one SqlTransaction, close with fechar_cn, and report failure as 0 or
' False instead of throwing.
Imports System.Data
Imports System.Data.SqlClient
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Loads transfer headers, each with the cod_canal of its linked mp_pedido row. wn_tipobusca
    ''' picks the filter. 0 gives the single transfer wn_codigo. 1 gives every status 3 transfer
    ''' leaving wn_codigoloja, newest first. 2 gives the 20 newest with status 3 or higher leaving
    ''' that store. 3 gives the 20 newest with status 3 or higher entering it. Any other value
    ''' leaves the command text empty, so Fill fails and the column-less table is returned.
    ''' </summary>
    Public Function carregar_transferencias_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_tipobusca As Integer, ByVal wn_codigo As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        ' The rows go into the table that criar_tabela adds to ds, and that same table object is
        ' what gets returned.
        criar_tabela("transferencia", ds, True)
        Dim da As SqlDataAdapter
        Dim com_select As New SqlCommand
        com_select.Connection = cn
        Select Case wn_tipobusca
            Case 0
                ' The left join keeps transfers that have no matching mp_pedido row; for those,
                ' cod_canal comes back null.
                com_select.CommandText = "select transferencia.*,mp_pedido.cod_canal FROM transferencia left join mp_pedido on transferencia.cod_pedidomp=mp_pedido.codigo where transferencia.codigo=@pcodigo"
                com_select.Parameters.Add("pcodigo", SqlDbType.Int)
                com_select.Parameters("pcodigo").Value = wn_codigo
            Case 1
                com_select.CommandText = "select transferencia.*,mp_pedido.cod_canal FROM transferencia left join mp_pedido on transferencia.cod_pedidomp=mp_pedido.codigo where transferencia.cod_lojasaida=@pcod_lojasaida and transferencia.cod_status=3 order by transferencia.codigo desc"
                com_select.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
                com_select.Parameters("pcod_lojasaida").Value = wn_codigoloja
            Case 2
                com_select.CommandText = "select top 20 transferencia.*,mp_pedido.cod_canal FROM transferencia left join mp_pedido on transferencia.cod_pedidomp=mp_pedido.codigo where transferencia.cod_lojasaida=@pcod_lojasaida and transferencia.cod_status>=3 order by transferencia.codigo desc"
                com_select.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
                com_select.Parameters("pcod_lojasaida").Value = wn_codigoloja
            Case 3
                com_select.CommandText = "select top 20 transferencia.*,mp_pedido.cod_canal FROM transferencia left join mp_pedido on transferencia.cod_pedidomp=mp_pedido.codigo where transferencia.cod_lojaentrada=@pcod_lojaentrada and transferencia.cod_status>=3 order by transferencia.codigo desc"
                com_select.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
                com_select.Parameters("pcod_lojaentrada").Value = wn_codigoloja
        End Select
        Try
            da = New SqlDataAdapter(com_select)
            da.Fill(ds.Tables("transferencia"))
        Catch ex As Exception
            ' Clearing the columns is the failure signal described above; a query that simply
            ' matches nothing keeps its columns.
            ds.Tables("transferencia").Columns.Clear()
        End Try
        Return ds.Tables("transferencia")
    End Function
    ''' <summary>
    ''' Lists every status 2 transfer leaving the given store, oldest code first, with no row limit,
    ''' and uses the same column-clearing failure rule.
    ''' </summary>
    Public Function carregar_transferencias_psaida_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("transferencia", ds, True)
        Dim da As SqlDataAdapter
        Dim com_select As New SqlCommand
        com_select.Connection = cn
        com_select.CommandText = "select transferencia.*,mp_pedido.cod_canal FROM transferencia left join mp_pedido on transferencia.cod_pedidomp=mp_pedido.codigo where transferencia.cod_lojasaida=@pcod_lojasaida and transferencia.cod_status=2 order by transferencia.codigo"
        com_select.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        com_select.Parameters("pcod_lojasaida").Value = wn_codigoloja
        Try
            da = New SqlDataAdapter(com_select)
            da.Fill(ds.Tables("transferencia"))
        Catch ex As Exception
            ds.Tables("transferencia").Columns.Clear()
        End Try
        Return ds.Tables("transferencia")
    End Function
    ''' <summary>
    ''' Lists every status 3 transfer entering the given store, oldest code first. These are the
    ''' same rows that efetivar_transferencia_servidor creates with status 3.
    ''' </summary>
    Public Function carregar_transferencias_pentrada_servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("transferencia", ds, True)
        Dim da As SqlDataAdapter
        Dim com_select As New SqlCommand
        com_select.Connection = cn
        com_select.CommandText = "select transferencia.*,mp_pedido.cod_canal FROM transferencia left join mp_pedido on transferencia.cod_pedidomp=mp_pedido.codigo where transferencia.cod_lojaentrada=@pcod_lojaentrada and transferencia.cod_status=3 order by transferencia.codigo"
        com_select.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
        com_select.Parameters("pcod_lojaentrada").Value = wn_codigoloja
        Try
            da = New SqlDataAdapter(com_select)
            da.Fill(ds.Tables("transferencia"))
        Catch ex As Exception
            ds.Tables("transferencia").Columns.Clear()
        End Try
        Return ds.Tables("transferencia")
    End Function
    ''' <summary>
    ''' Loads the item lines of one transfer in two queries. The first reads the transfer's
    ''' destination store; the second uses that store to price each item. The result also carries a
    ''' seq number ordered by model description and cor_aux, and a conferido column that always
    ''' starts at 0.
    ''' </summary>
    Public Function carregar_itens_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codtransferencia As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("transferencia_incluir", ds, True)
        Dim da As SqlDataAdapter
        ' A separate scratch table holds the one-row destination lookup, so it never mixes with
        ' the returned item table.
        Dim tb As New DataTable("codloja")
        Dim comsel As New SqlCommand
        comsel.Connection = cn
        comsel.CommandText = "select cod_lojaentrada from transferencia where codigo=@pcodigo"
        comsel.Parameters.Add("pcodigo", SqlDbType.Int)
        comsel.Parameters("pcodigo").Value = wn_codtransferencia
        Dim comselitens As New SqlCommand
        comselitens.Connection = cn
        ' The price is the destination store's preco_loja.precoloja when that store has a row for
        ' the model colour, otherwise modelo_cor.precovenda. The inner joins drop any item whose
        ' product, model, size, brand or category row is missing.
        comselitens.CommandText = "select ROW_NUMBER() OVER (ORDER BY modelo.descricao,cor_aux) AS seq,transferencia_item.codigo as codigo_item,produto.codbarras,produto.codproprio,modelo.codigo as cod_modelo,modelo.descricao as descricao_modelo,modelo_cor.cor_aux,case when preco_loja.precoloja is null then modelo_cor.precovenda else preco_loja.precoloja end as precovenda,tamanho.descricao as descricao_tamanho,produto.codigo as cod_produto,transferencia_item.qtde as transferir,transferencia_item.qtde_original,0 as conferido,marca.descricao as descricao_marca,categoria.descricao as descricao_categoria from transferencia_item inner join produto on transferencia_item.cod_produto=produto.codigo inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo inner join modelo on modelo_cor.cod_modelo=modelo.codigo inner join tamanho on produto.cod_tamanho=tamanho.codigo inner join marca on modelo.cod_marca=marca.codigo inner join categoria on modelo.cod_categoria=categoria.codigo left join preco_loja on modelo_cor.codigo=preco_loja.cod_modelocor and preco_loja.cod_loja=@pcod_loja where transferencia_item.cod_transferencia=@pcod_transferencia"
        comselitens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        comselitens.Parameters.Add("pcod_loja", SqlDbType.Int)
        comselitens.Parameters("pcod_transferencia").Value = wn_codtransferencia
        Try
            da = New SqlDataAdapter(comsel)
            da.Fill(tb)
            ' This parameter can only be set after the first fill, because its value is that
            ' query's result. If the transfer code does not exist, Rows(0) throws and the catch
            ' returns the column-less table.
            comselitens.Parameters("pcod_loja").Value = tb.Rows(0).Item("cod_lojaentrada")
            da = New SqlDataAdapter(comselitens)
            da.Fill(ds.Tables("transferencia_incluir"))
        Catch ex As Exception
            ds.Tables("transferencia_incluir").Columns.Clear()
        End Try
        Return ds.Tables("transferencia_incluir")
    End Function
    ''' <summary>
    ''' Saves a transfer and its items in one transaction and returns the transfer code, or 0 on any
    ''' failure. When wc_operacao is "I", it inserts a new header with status 3 and origin 2 and may
    ''' also write a log entry. Any other value updates qtde_total on transfer
    ''' wn_codigotransferencia and replaces all its items. tb must have "transferir" and
    ''' "cod_produto" columns.
    ''' </summary>
    Public Function efetivar_transferencia_servidor(ByVal wn_registro As Integer, ByVal wc_operacao As String, ByVal wn_codigotransferencia As Integer, ByVal wn_codigousuario As Integer, ByVal wn_lojaorigem As Integer, ByVal wn_lojadestino As Integer, ByVal tb As DataTable) As Integer
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' This value is only a placeholder; it is replaced by the server clock before it is used.
        Dim datahora As DateTime = Today
        Dim chora As String
        Dim i, qtde_total As Integer
        qtde_total = 0
        ' The total counts every row, including rows that will be skipped later. For example,
        ' quantities 3, 0 and 2 store qtde_total 5 but insert only two item lines.
        For i = 0 To tb.Rows.Count - 1
            qtde_total += tb.Rows(i).Item("transferir")
        Next
        Dim comsel As New SqlCommand
        comsel.Connection = cn
        comsel.CommandText = "select getdate()"
        Dim cominstransf As New SqlCommand
        cominstransf.Connection = cn
        ' Both statements run in one batch, so ExecuteScalar returns the identity value created by
        ' this insert.
        cominstransf.CommandText = "insert into transferencia (dtemissao,usuario_emissao,cod_lojasaida,cod_lojaentrada,cod_status,cod_origem,usuario_saida,dtsaida,qtde_total) values (@pdtemissao,@pusuario_emissao,@pcod_lojasaida,@pcod_lojaentrada,@pcod_status,@pcod_origem,@pusuario_saida,@pdtsaida,@pqtde_total); select cast(scope_identity() as int)"
        cominstransf.Parameters.Add("pdtemissao", SqlDbType.Date)
        cominstransf.Parameters.Add("pusuario_emissao", SqlDbType.Int)
        cominstransf.Parameters.Add("pcod_lojasaida", SqlDbType.Int)
        cominstransf.Parameters.Add("pcod_lojaentrada", SqlDbType.Int)
        cominstransf.Parameters.Add("pcod_status", SqlDbType.Int)
        cominstransf.Parameters.Add("pcod_origem", SqlDbType.Int)
        cominstransf.Parameters.Add("pusuario_saida", SqlDbType.Int)
        cominstransf.Parameters.Add("pdtsaida", SqlDbType.Date)
        cominstransf.Parameters.Add("pqtde_total", SqlDbType.Int)
        cominstransf.Parameters("pusuario_emissao").Value = wn_codigousuario
        cominstransf.Parameters("pcod_lojasaida").Value = wn_lojaorigem
        cominstransf.Parameters("pcod_lojaentrada").Value = wn_lojadestino
        ' These are fixed values for every new transfer. The status of 3 is what makes the
        ' transfer show up in carregar_transferencias_pentrada_servidor and in search type 1.
        cominstransf.Parameters("pcod_status").Value = 3
        cominstransf.Parameters("pcod_origem").Value = 2
        cominstransf.Parameters("pusuario_saida").Value = wn_codigousuario
        cominstransf.Parameters("pqtde_total").Value = qtde_total
        Dim comalttransf As New SqlCommand
        comalttransf.Connection = cn
        comalttransf.CommandText = "update transferencia set qtde_total=@pqtde_total where codigo=@pcodigo"
        comalttransf.Parameters.Add("pqtde_total", SqlDbType.Int)
        comalttransf.Parameters.Add("pcodigo", SqlDbType.Int)
        comalttransf.Parameters("pqtde_total").Value = qtde_total
        comalttransf.Parameters("pcodigo").Value = wn_codigotransferencia
        Dim comdelitens As New SqlCommand
        comdelitens.Connection = cn
        comdelitens.CommandText = "delete from transferencia_item where cod_transferencia=@pcod_transferencia"
        comdelitens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        Dim cominsitens As New SqlCommand
        cominsitens.Connection = cn
        cominsitens.CommandText = "insert into transferencia_item (cod_transferencia,cod_produto,qtde_original,qtde) values (@pcod_transferencia,@pcod_produto,@pqtde_original,@pqtde)"
        cominsitens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        cominsitens.Parameters.Add("pcod_produto", SqlDbType.Int)
        cominsitens.Parameters.Add("pqtde_original", SqlDbType.Int)
        cominsitens.Parameters.Add("pqtde", SqlDbType.Int)
        Dim cominslogs As New SqlCommand
        cominslogs.Connection = cn
        cominslogs.CommandText = "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (@pcod_tipo,@pcod_origem,@pcod_loja,@pcod_usuario,@pdata,@phora,@pndocumento,@pchave)"
        cominslogs.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cominslogs.Parameters.Add("pcod_origem", SqlDbType.Int)
        cominslogs.Parameters.Add("pcod_loja", SqlDbType.Int)
        cominslogs.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cominslogs.Parameters.Add("pdata", SqlDbType.Date)
        cominslogs.Parameters.Add("phora", SqlDbType.VarChar)
        cominslogs.Parameters.Add("pndocumento", SqlDbType.VarChar)
        cominslogs.Parameters.Add("pchave", SqlDbType.Int)
        Dim comselativo As New SqlCommand
        comselativo.Connection = cn
        comselativo.CommandText = "select ativo from logs_tipo where codigo=@pcodigo"
        comselativo.Parameters.Add("pcodigo", SqlDbType.Int)
        ' Each command must be given the transaction. SqlCommand refuses to run on a connection
        ' that has a pending transaction unless its Transaction property is set.
        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            'abertura transação
            tr = cn.BeginTransaction
            comsel.Transaction = tr
            cominstransf.Transaction = tr
            comalttransf.Transaction = tr
            comdelitens.Transaction = tr
            cominsitens.Transaction = tr
            cominslogs.Transaction = tr
            comselativo.Transaction = tr
            'abertura transação
        Catch ex As Exception
            ' If the connection or transaction cannot be opened, the function returns 0 before
            ' anything is written.
            fechar_cn(cn)
            Return 0
        End Try
        Dim numtransferencia As Integer = 0
        Try
            ' The date and time come from the database server, not the client machine, so every
            ' store records the same clock. chora keeps hours and minutes, each passed through
            ' strzeron with width 2 and joined by a colon.
            datahora = comsel.ExecuteScalar
            chora = strzeron(Hour(datahora), 2) & ":" & strzeron(Minute(datahora), 2)
            ' Only the date part goes to the Date columns; the time is kept separately in chora
            ' for the log.
            datahora = data_sem_hora(datahora)
            If wc_operacao = "I" Then
                cominstransf.Parameters("pdtemissao").Value = datahora
                cominstransf.Parameters("pdtsaida").Value = datahora
                ' The insert returns the code generated for the row it just added.
                numtransferencia = cominstransf.ExecuteScalar
            Else
                ' In update mode, the header total is refreshed first. Then every existing item
                ' row is deleted, so the loop below rebuilds the item list entirely from tb.
                comalttransf.ExecuteNonQuery()
                numtransferencia = wn_codigotransferencia
                comdelitens.Parameters("pcod_transferencia").Value = numtransferencia
                comdelitens.ExecuteNonQuery()
            End If
            ' Both branches leave numtransferencia holding the code the item rows must point to.
            cominsitens.Parameters("pcod_transferencia").Value = numtransferencia
            For i = 0 To tb.Rows.Count - 1
                With tb.Rows(i)
                    ' Rows with a transfer quantity of 0 are left out. Each stored line starts
                    ' with qtde_original equal to qtde.
                    If .Item("transferir") <> 0 Then
                        cominsitens.Parameters("pcod_produto").Value = .Item("cod_produto")
                        cominsitens.Parameters("pqtde_original").Value = .Item("transferir")
                        cominsitens.Parameters("pqtde").Value = .Item("transferir")
                        cominsitens.ExecuteNonQuery()
                    End If
                End With
            Next
            ' A log entry is written only for newly inserted transfers, and only when logs_tipo
            ' row 23 is marked active.
            If wc_operacao = "I" Then
                comselativo.Parameters("pcodigo").Value = 23
                If comselativo.ExecuteScalar = True Then
                    cominslogs.Parameters("pcod_tipo").Value = 23
                    cominslogs.Parameters("pcod_origem").Value = 2
                    cominslogs.Parameters("pcod_loja").Value = wn_lojaorigem
                    cominslogs.Parameters("pcod_usuario").Value = wn_codigousuario
                    cominslogs.Parameters("pdata").Value = datahora
                    cominslogs.Parameters("phora").Value = chora
                    ' The transfer code is used as both the document number and the key of the log
                    ' entry.
                    cominslogs.Parameters("pndocumento").Value = numtransferencia
                    cominslogs.Parameters("pchave").Value = numtransferencia
                    cominslogs.ExecuteNonQuery()
                End If
            End If
            'commit
            tr.Commit()
            'commit
            fechar_cn(cn)
            ' The code is returned only after a successful commit. A failure at any step lands in
            ' the catch below.
            Return numtransferencia
        Catch ex As Exception
            'rollback
            tr.Rollback()
            'rollback
            fechar_cn(cn)
            ' The rollback undoes the header, the items and the log entry together, so a return of
            ' 0 means nothing from this call was kept.
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Deletes a transfer and its items in one transaction and returns True only after the commit.
    ''' A code that matches no rows still commits and returns True, because deleting zero rows is
    ''' not an error.
    ''' </summary>
    Public Function excluir_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer) As Boolean
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim comdel As New SqlCommand
        comdel.Connection = cn
        comdel.CommandText = "delete from transferencia where codigo=@pcodigo"
        comdel.Parameters.Add("pcodigo", SqlDbType.Int)
        comdel.Parameters("pcodigo").Value = wn_codigotransferencia
        Dim comdelitens As New SqlCommand
        comdelitens.Connection = cn
        comdelitens.CommandText = "delete from transferencia_item where cod_transferencia=@pcod_transferencia"
        comdelitens.Parameters.Add("pcod_transferencia", SqlDbType.Int)
        comdelitens.Parameters("pcod_transferencia").Value = wn_codigotransferencia
        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            'abertura transação
            tr = cn.BeginTransaction
            comdel.Transaction = tr
            comdelitens.Transaction = tr
            'abertura transação
        Catch ex As Exception
            fechar_cn(cn)
            Return False
        End Try
        Try
            ' The items are deleted before the header, so item rows never outlive their transfer.
            ' The shared transaction makes both deletes apply together or not at all.
            comdelitens.ExecuteNonQuery()
            comdel.ExecuteNonQuery()
            'commit
            tr.Commit()
            'commit
            fechar_cn(cn)
            Return True
        Catch ex As Exception
            'rollback
            tr.Rollback()
            'rollback
            fechar_cn(cn)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Lists the stores that may receive a transfer from wn_codlojaorigem, sorted by fantasia. The
    ''' origin store itself is excluded, and so is any store listed as a blocked destination for
    ''' that origin in loja_bloqueio_transferencia. The table is created here directly rather than
    ''' through criar_tabela.
    ''' </summary>
    Public Function carregar_lojas_transferencia(ByVal wn_registro As Integer, ByVal wn_codlojaorigem As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim tb As New DataTable("lojas")
        Dim da As SqlDataAdapter
        Dim com_select As New SqlCommand
        com_select.Connection = cn
        com_select.CommandText = "select codigo,fantasia from loja where codigo<>@pcod_origem and codigo not in (select cod_destino from loja_bloqueio_transferencia where cod_origem=@pcod_origem) order by fantasia"
        com_select.Parameters.Add("pcod_origem", SqlDbType.Int)
        com_select.Parameters("pcod_origem").Value = wn_codlojaorigem
        Try
            da = New SqlDataAdapter(com_select)
            da.Fill(tb)
        Catch ex As Exception
            tb.Columns.Clear()
        End Try
        Return tb
    End Function
    ''' <summary>
    ''' Returns only active drivers (ativo=1) with their code and description, sorted by
    ''' description, and follows the same column-clearing failure rule as the other reads.
    ''' </summary>
    Public Function carregar_motoristas_servidor(ByVal wn_registro As Integer) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        criar_tabela("motoristas", ds, True)
        Dim da As SqlDataAdapter
        Dim com_select As New SqlCommand
        com_select.Connection = cn
        com_select.CommandText = "select codigo,descricao from transferencia_motorista where ativo=1 order by descricao"
        Try
            da = New SqlDataAdapter(com_select)
            da.Fill(ds.Tables("motoristas"))
        Catch ex As Exception
            ds.Tables("motoristas").Columns.Clear()
        End Try
        Return ds.Tables("motoristas")
    End Function
End Module
End Namespace
