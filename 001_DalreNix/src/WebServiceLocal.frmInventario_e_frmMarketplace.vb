' Both functions take a registry number, build a SQL Server connection from string_conexao, and
' report back through a one-row "retorno" table holding a text message and a vf success flag
' instead of throwing to the caller. The inventory function writes an inventory header, one
' difference row, a stock change, a ledger row and a model link, all inside one transaction so
' they commit or roll back together. The marketplace function only reads: it loads the first
' mp_parametros row, checks two settings, then tests each requested product quantity against
' pooled stock minus configured margins.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Records a one-unit inventory adjustment for the first row of tbDiferencas and the first row
    ''' of tbModelos, returning vf True only after the transaction commits.
    ''' </summary>
    Public Function frmInventario_efetivar_inventario_UmModelo_Servidor(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal tbDiferencas As DataTable, ByVal tbModelos As DataTable, ByVal wn_LojaMovEstoque As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        ' A zero movement store falls back to the counting store, so the stock and ledger writes
        ' target wn_codigoloja.
        If wn_LojaMovEstoque = 0 Then wn_LojaMovEstoque = wn_codigoloja

        ' vf starts False, so the early return on connection failure already reports failure.
        Dim tbRet As New DataTable("retorno")
        tbRet.Columns.Add("mensagem", GetType(String))
        tbRet.Columns.Add("vf", GetType(Boolean))

        tbRet.Rows.Add()
        tbRet.Rows(0).Item("mensagem") = ""
        tbRet.Rows(0).Item("vf") = False

        Dim pula As Boolean = True
        Dim wn_cod_inventario As Integer = 0
        Dim wn_data As Date = Today
        Dim mensagem As String = ""
        Dim achou_estoque As Boolean = True
        Dim achou_estoquevirtual As Boolean = True
        Dim cod_estoque As Integer = 0

        ' All commands are built and their parameters declared before the connection opens; values
        ' are assigned later, inside the transaction.
        Dim cmdInventario As New sqlclient.sqlcommand
        cmdInventario.Connection = cn
        cmdInventario.CommandText = "insert into inventario (data,cod_loja,cod_usuario,inventario_inicial) values (@pdata,@pcod_loja,@pcod_usuario,@pinventario_inicial)"
        cmdInventario.Parameters.Add("pdata", SqlDbType.Date)
        cmdInventario.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInventario.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdInventario.Parameters.Add("pinventario_inicial", SqlDbType.Int)

        Dim cmdUltimoInventario As New sqlclient.sqlcommand
        cmdUltimoInventario.Connection = cn

        ' The new inventory code is read back as the highest codigo for this store, which relies
        ' on the insert just made being visible to this command in the same transaction.
        cmdUltimoInventario.CommandText = "select top 1 codigo from inventario where cod_loja=@pcod_loja order by codigo desc"
        cmdUltimoInventario.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdUltimoInventario.Parameters("pcod_loja").Value = wn_codigoloja

        Dim cmdInventarioDif As New sqlclient.sqlcommand
        cmdInventarioDif.Connection = cn
        cmdInventarioDif.CommandText = " insert into inventario_dif (cod_inventario,cod_produto,qtde_diferenca,hora) values (@pcod_inventario,@pcod_produto,@pqtde_diferenca,@phora)"
        cmdInventarioDif.Parameters.Add("pcod_inventario", SqlDbType.Int)
        cmdInventarioDif.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInventarioDif.Parameters.Add("pqtde_diferenca", SqlDbType.Int)
        cmdInventarioDif.Parameters.Add("phora", SqlDbType.VarChar)

        Dim cmdInventarioMod As New sqlclient.sqlcommand
        cmdInventarioMod.Connection = cn
        cmdInventarioMod.CommandText = " insert into inventario_mod (cod_inventario,cod_modelo) values (@pcod_inventario,@pcod_modelo)"
        cmdInventarioMod.Parameters.Add("pcod_inventario", SqlDbType.Int)
        cmdInventarioMod.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmdPesquisaEstoque As New sqlclient.sqlcommand
        cmdPesquisaEstoque.Connection = cn
        cmdPesquisaEstoque.CommandText = "select codigo from estoque where cod_loja=@pcod_loja and cod_produto=@pcod_produto"
        cmdPesquisaEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdPesquisaEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        Dim lerPesquisaEstoque As SqlClient.SqlDataReader

        Dim cmdUpdateEstoque As New sqlclient.sqlcommand
        cmdUpdateEstoque.Connection = cn
        cmdUpdateEstoque.CommandText = "update estoque set qtde=qtde+1 where codigo=@pcodigo"
        cmdUpdateEstoque.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdInsertEstoque As New sqlclient.sqlcommand
        cmdInsertEstoque.Connection = cn
        cmdInsertEstoque.CommandText = "insert into estoque (cod_loja,cod_produto,qtde,cod_modelo) values (@pcod_loja,@pcod_produto,@pqtde,@pcod_modelo)"
        cmdInsertEstoque.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertEstoque.Parameters.Add("pcod_modelo", SqlDbType.Int)

        Dim cmdInsertHistorico As New sqlclient.sqlcommand
        cmdInsertHistorico.Connection = cn
        cmdInsertHistorico.CommandText = "insert into estoquecc (dtmovimento,cod_loja,cod_produto,cod_modelo,cod_tipo,qtde,cod_relacao) values (@pdtmovimento,@pcod_loja,@pcod_produto,@pcod_modelo,@pcod_tipo,@pqtde,@pcod_relacao)"
        cmdInsertHistorico.Parameters.Add("pdtmovimento", SqlDbType.SmallDateTime)
        cmdInsertHistorico.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdInsertHistorico.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdInsertHistorico.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cmdInsertHistorico.Parameters.Add("pcod_tipo", SqlDbType.Int)
        cmdInsertHistorico.Parameters.Add("pqtde", SqlDbType.Int)
        cmdInsertHistorico.Parameters.Add("pcod_relacao", SqlDbType.Int)


        Dim transaction As SqlTransaction
        Try
            ' Every command must be bound to the transaction before it runs, because SqlClient
            ' rejects a command that lacks the transaction open on its connection.
            Rotinas.abrir_cnSQL(cn)
            transaction = cn.BeginTransaction
            cmdInventario.Transaction = transaction
            cmdUltimoInventario.Transaction = transaction
            cmdInventarioDif.Transaction = transaction
            cmdInventarioMod.Transaction = transaction
            cmdPesquisaEstoque.Transaction = transaction
            cmdUpdateEstoque.Transaction = transaction
            cmdInsertEstoque.Transaction = transaction
            cmdInsertHistorico.Transaction = transaction
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tbRet.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRet.Rows(0).Item("vf") = False
            Return tbRet
        End Try

        Try
            Dim wd_agora As Date = Now
            ' mensagem is reused here as a time stamp: hour and minute, each passed through
            ' strzeron with width 2 and joined by a colon.
            mensagem = Rotinas.strzeron(Hour(wd_agora), 2) & ":" & Rotinas.strzeron(Minute(wd_agora), 2)

            wn_data = Rotinas.data_sem_hora(wn_data)

            cmdInventario.Parameters("pdata").Value = wn_data
            cmdInventario.Parameters("pcod_loja").Value = wn_codigoloja
            cmdInventario.Parameters("pcod_usuario").Value = wn_codigousuario
            ' Adjustments made here are always written with inventario_inicial set to 0.
            cmdInventario.Parameters("pinventario_inicial").Value = 0
            cmdInventario.ExecuteNonQuery()

            ' ExecuteScalar returns an Object that is converted to Integer when assigned.
            wn_cod_inventario = cmdUltimoInventario.ExecuteScalar

            Dim x As Integer
            ' Only row 0 of tbDiferencas is read; an empty table throws here, which reaches the
            ' Catch and rolls back the header insert.
            With tbDiferencas.Rows(0)
                cmdInventarioDif.Parameters("pcod_inventario").Value = wn_cod_inventario
                cmdInventarioDif.Parameters("pcod_produto").Value = .Item("cod_produto")
                ' The recorded difference is always -1, whatever the row holds.
                cmdInventarioDif.Parameters("pqtde_diferenca").Value = -1
                cmdInventarioDif.Parameters("phora").Value = mensagem

                cmdInventarioDif.ExecuteNonQuery()

                ' The flag stays True when no estoque row exists for this store and product, and
                ' is cleared once one is found.
                achou_estoquevirtual = True
                cod_estoque = 0
                cmdPesquisaEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                cmdPesquisaEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                lerPesquisaEstoque = cmdPesquisaEstoque.ExecuteReader
                If lerPesquisaEstoque.Read Then
                    achou_estoquevirtual = False
                    cod_estoque = lerPesquisaEstoque.GetInt32(0)
                End If
                ' The reader must be closed before the next command runs, because an open reader
                ' blocks other commands on this connection unless multiple active result sets are
                ' enabled.
                lerPesquisaEstoque.Close()

                ' A missing stock row is created with qtde 1; an existing one is incremented by 1,
                ' so either way the stock ends one unit higher.
                If achou_estoquevirtual Then
                    cmdInsertEstoque.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                    cmdInsertEstoque.Parameters("pcod_produto").Value = .Item("cod_produto")
                    cmdInsertEstoque.Parameters("pqtde").Value = 1
                    cmdInsertEstoque.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    cmdInsertEstoque.ExecuteNonQuery()
                Else
                    cmdUpdateEstoque.Parameters("pcodigo").Value = cod_estoque

                    cmdUpdateEstoque.ExecuteNonQuery()
                End If

                ' The ledger row uses type code 17, quantity 1 and the user code as cod_relacao,
                ' dated today at the movement store.
                cmdInsertHistorico.Parameters("pdtmovimento").Value = Today
                cmdInsertHistorico.Parameters("pcod_loja").Value = wn_LojaMovEstoque
                cmdInsertHistorico.Parameters("pcod_produto").Value = .Item("cod_produto")
                cmdInsertHistorico.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                cmdInsertHistorico.Parameters("pcod_tipo").Value = 17
                cmdInsertHistorico.Parameters("pqtde").Value = 1
                cmdInsertHistorico.Parameters("pcod_relacao").Value = wn_codigousuario
                cmdInsertHistorico.ExecuteNonQuery()
            End With

            ' x is never assigned and keeps its default of 0, so only the first row of tbModelos
            ' is linked to the inventory.
            With tbModelos.Rows(x)
                cmdInventarioMod.Parameters("pcod_inventario").Value = wn_cod_inventario
                cmdInventarioMod.Parameters("pcod_modelo").Value = .Item("codigo")

                cmdInventarioMod.ExecuteNonQuery()
            End With

            ' The commit comes before the connection is closed; closing first would leave nothing
            ' committed.
            transaction.Commit()

            Rotinas.fechar_cn(cn)

            tbRet.Rows(0).Item("mensagem") = ""
            tbRet.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                ' If Rollback itself fails, for example because the connection already dropped,
                ' the inner Catch returns a generic communication message instead.
                transaction.Rollback()
                Rotinas.fechar_cn(cn)
                tbRet.Rows(0).Item("mensagem") = ex.Message
                tbRet.Rows(0).Item("vf") = False
            Catch ex2 As Exception
                Rotinas.fechar_cn(cn)
                tbRet.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                tbRet.Rows(0).Item("vf") = False
            End Try
        End Try

        Return tbRet

    End Function

    ''' <summary>
    ''' Checks whether an order between stores can be met, stopping at the first product whose
    ''' requested qtd exceeds the available stock.
    ''' </summary>
    Public Function frmMarketplace_PedidosLojas_Verificar(ByVal wn_registro As Integer, ByVal wn_cod_loja As Integer, ByVal tbProdutos As DataTable) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim ds As New DataSet

        ' criar_tabela prepares the three named tables in ds so the adapters below have targets to
        ' fill.
        Rotinas.criar_tabela("mp_parametros", ds, True)
        Rotinas.criar_tabela("estoquepadrao", ds, True)
        Rotinas.criar_tabela("estoquevirtual", ds, True)

        Dim daParametros As SqlDataAdapter
        Dim tbRet As New DataTable("retorno")
        tbRet.Columns.Add("mensagem", GetType(String))
        tbRet.Columns.Add("vf", GetType(Boolean))

        tbRet.Rows.Add()
        tbRet.Rows(0).Item("mensagem") = ""
        ' vf starts True; each check below can set it to False, and later checks run only while it
        ' is still True.
        tbRet.Rows(0).Item("vf") = True

        Dim cmdParametros As New SqlCommand
        cmdParametros.Connection = cn

        cmdParametros.CommandText = "select cod_lojavirtual,PedidosEntreLojas,MargemPadraoLojas,MargemDiferenciadaLojas,CanalLojas from mp_parametros"

        Dim cmdEstoquePadrao As New SqlCommand

        cmdEstoquePadrao.Connection = cn

        ' Sums stock of the product across stores flagged usaestoquemp=1, leaving out the
        ' cod_lojavirtual store; isnull makes the result 0 rather than NULL when no rows match.
        cmdEstoquePadrao.CommandText = "select isnull(sum(qtde),0) as qtd from estoque where cod_produto = @pcod_produto and cod_loja in (select codigo from loja where usaestoquemp=1) and cod_loja<>@pcod_loja"

        cmdEstoquePadrao.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdEstoquePadrao.Parameters.Add("pcod_loja", SqlDbType.Int)

        Dim cmdEstoqueVirtual As New SqlCommand

        cmdEstoqueVirtual.Connection = cn

        ' Same sum restricted to the cod_lojavirtual store itself, and only when that store is
        ' also flagged usaestoquemp=1.
        cmdEstoqueVirtual.CommandText = "select isnull(sum(qtde),0) as qtd from estoque where cod_produto = @pcod_produto and cod_loja in (select codigo from loja where usaestoquemp=1) and cod_loja=@pcod_loja"

        cmdEstoqueVirtual.Parameters.Add("pcod_produto", SqlDbType.Int)
        cmdEstoqueVirtual.Parameters.Add("pcod_loja", SqlDbType.Int)

        Try

            daParametros = New SqlDataAdapter(cmdParametros)
            daParametros.Fill(ds.Tables("mp_parametros"))

            ' Only the first parameter row is read; an empty mp_parametros table throws here and
            ' the Catch returns the error text.
            If ds.Tables("mp_parametros").Rows(0).Item("PedidosEntreLojas") = False Then
                tbRet.Rows(0).Item("mensagem") = "Opção não disponível."
                tbRet.Rows(0).Item("vf") = False
            End If

            If tbRet.Rows(0).Item("vf") = True Then
                ' A NULL CanalLojas fails the check even when orders between stores are enabled.
                If IsDBNull(ds.Tables("mp_parametros").Rows(0).Item("CanalLojas")) Then
                    tbRet.Rows(0).Item("mensagem") = "Sem canal de vendas configurado para envio."
                    tbRet.Rows(0).Item("vf") = False
                End If
            End If

            If tbRet.Rows(0).Item("vf") = True Then
                Dim divp As Integer
                Dim divv As Integer
                Dim estoque As Integer
                For x As Integer = 0 To tbProdutos.Rows.Count - 1
                    With tbProdutos.Rows(x)
                        cmdEstoquePadrao.Parameters("pcod_produto").Value = .Item("codigo")
                        cmdEstoquePadrao.Parameters("pcod_loja").Value = ds.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")

                        ' Clearing before each Fill keeps Rows(0) holding the current product's
                        ' sum instead of an earlier one.
                        ds.Tables("estoquepadrao").Rows.Clear()
                        daParametros = New SqlDataAdapter(cmdEstoquePadrao)
                        daParametros.Fill(ds.Tables("estoquepadrao"))

                        cmdEstoqueVirtual.Parameters("pcod_produto").Value = .Item("codigo")
                        cmdEstoqueVirtual.Parameters("pcod_loja").Value = ds.Tables("mp_parametros").Rows(0).Item("cod_lojavirtual")

                        ds.Tables("estoquevirtual").Rows.Clear()

                        daParametros = New SqlDataAdapter(cmdEstoqueVirtual)
                        daParametros.Fill(ds.Tables("estoquevirtual"))

                        ' Example: other stores hold 10 with MargemPadraoLojas 2, giving 8; the
                        ' virtual store holds 5 with MargemDiferenciadaLojas 1, giving 4;
                        ' available is 12.
                        divp = ds.Tables("estoquepadrao").Rows(0).Item("qtd") - ds.Tables("mp_parametros").Rows(0).Item("MargemPadraoLojas")

                        divv = ds.Tables("estoquevirtual").Rows(0).Item("qtd") - ds.Tables("mp_parametros").Rows(0).Item("MargemDiferenciadaLojas")

                        estoque = divp + divv

                        ' With 12 available, a requested qtd of 13 fails while 12 passes; the loop
                        ' exits on the first shortage, so later products go unchecked.
                        If .Item("qtd") > estoque Then
                            tbRet.Rows(0).Item("mensagem") = "Sem estoque para atender o pedido."
                            tbRet.Rows(0).Item("vf") = False
                            Exit For
                        End If
                    End With
                Next

            End If

        Catch ex As Exception
            ' Err.Description carries the same text as the caught exception, so database or
            ' conversion errors reach the caller verbatim.
            tbRet.Rows(0).Item("mensagem") = Err.Description
            tbRet.Rows(0).Item("vf") = False
        End Try

        Return tbRet

    End Function

End Module
End Namespace
