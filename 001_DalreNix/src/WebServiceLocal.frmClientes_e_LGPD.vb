' Functions that save, search and anonymize customer records in a SQL Server database whose
' connection string comes from string_conexao for the given wn_registro. Each function builds its
' own SqlConnection and parameterized commands, opens it with abrir_cnSQL and closes it with
' fechar_cn. Each reports its outcome through a small DataTable named "retorno" rather than by
' throwing. Writes that touch several tables run inside one SqlTransaction that is committed or
' rolled back as a unit. Read functions signal failure by returning a table with no columns.
' cliente_bloqueio_exclusao_LGPD flags pending defect, bag and credit records for a customer, and
' excluir_cliente_LGPD overwrites that customer's personal data and deletes the dependent rows.
Imports System.Data.SqlClient

Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Inserts or updates one customer from the first row of tbCliente and returns a one-row table
    ''' with mensagem, codigo and vf. codigo holds the new identity after an insert, and it is 0
    ''' after an update or a failure. vf is True only when the transaction committed.
    ''' </summary>
    Public Function frmClientes_SalvarCadastro(wn_registro As Integer, wn_codigoloja As Integer, wn_codusuario As Integer, tbCliente As DataTable) As DataTable
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString() = string_conexao(wn_registro)
        '
        Dim dtRet As New DataTable("retorno")
        ' The result row is created already filled as a failure, so every return path below only
        ' overwrites values and the caller always gets exactly one row.
        dtRet.Columns.Add("mensagem", GetType(String))
        dtRet.Columns.Add("codigo", GetType(Integer))
        dtRet.Columns.Add("vf", GetType(Boolean))
        dtRet.Rows.Add()
        dtRet.Rows(0).Item("mensagem") = ""
        dtRet.Rows(0).Item("codigo") = 0
        dtRet.Rows(0).Item("vf") = False
        '
        Dim wc_operacao As String
        ' Only row 0 is read. A codigo of 0 means a new customer, and any other value updates that
        ' code; for example, codigo 57 runs the update with where codigo=57. An empty tbCliente
        ' throws here, outside any Try, so the exception reaches the caller.
        wc_operacao = IIf(tbCliente.Rows(0).Item("codigo") = 0, "I", "A")
        '
        Dim sqlInsert As New SqlCommand
        sqlInsert.Connection = conSQL
        If wc_operacao = "I" Then
            ' The batch ends with a select of scope_identity, so the ExecuteScalar call further
            ' down returns the new customer code from the same round trip. scope_identity ignores
            ' identities created by triggers.
            sqlInsert.CommandText = "insert into clientes (nome,codpessoa,cpf,cnpj,codsexo,codecivil,codgrupo1,codgrupo2," +
                "nascimento,diames,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado," +
                "fonecelular,foneres,fonecom,email,datacadastro,cod_lojacadastro,obs,cod_usuariocadastro)" +
                " values " +
                "(@pnome,@pcodpessoa,@pcpf,@pcnpj,@pcodsexo,@pcodecivil,@pcodgrupo1,@pcodgrupo2," +
                "@pnascimento,@pdiames,@pcep,@ptipologradouro,@plogradouro,@pnumero,@pcomplemento,@pbairro,@pcidade,@pestado," +
                "@pfonecelular,@pfoneres,@pfonecom,@pemail,@pdatacadastro,@pcod_lojacadastro,@pobs,@pcod_usuariocadastro);" +
                " select cast(scope_identity() as int)"
        Else
            ' The update leaves cod_lojacadastro and cod_usuariocadastro untouched, so the
            ' original store and user are kept. datacadastro is still overwritten with the current
            ' time.
            sqlInsert.CommandText = "update clientes set nome=@pnome,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj,codsexo=@pcodsexo," +
                "codecivil=@pcodecivil,codgrupo1=@pcodgrupo1,codgrupo2=@pcodgrupo2," +
                "nascimento=@pnascimento,diames=@pdiames,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado," +
                "fonecelular=@pfonecelular,foneres=@pfoneres,fonecom=@pfonecom,email=@pemail," +
                "datacadastro=@pdatacadastro,obs=@pobs where codigo=@pcodigo"
        End If
        '
        sqlInsert.Parameters.Add("pnome", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pcodpessoa", SqlDbType.Int)
        sqlInsert.Parameters.Add("pcpf", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pcnpj", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pcodsexo", SqlDbType.Int)
        sqlInsert.Parameters.Add("pcodecivil", SqlDbType.Int)
        sqlInsert.Parameters.Add("pcodgrupo1", SqlDbType.Int)
        sqlInsert.Parameters.Add("pcodgrupo2", SqlDbType.Int)
        sqlInsert.Parameters.Add("pnascimento", SqlDbType.Date)
        sqlInsert.Parameters.Add("pdiames", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pcep", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("plogradouro", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pnumero", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pbairro", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pcidade", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pestado", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pfonecelular", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pfoneres", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pfonecom", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pemail", SqlDbType.VarChar)
        sqlInsert.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
        sqlInsert.Parameters.Add("pobs", SqlDbType.VarChar)
        ' Only the placeholders used by the chosen statement are added: pcodigo for the update,
        ' and the store and user codes for the insert.
        If wc_operacao = "A" Then
            sqlInsert.Parameters.Add("pcodigo", SqlDbType.Int)
        Else
            sqlInsert.Parameters.Add("pcod_lojacadastro", SqlDbType.Int)
            sqlInsert.Parameters.Add("pcod_usuariocadastro", SqlDbType.Int)
        End If
        '
        Dim wc_fonecelular As String
        wc_fonecelular = ""
        With tbCliente.Rows(0)
            ' The trimmed phone is used both for storing and for the duplicate check below, so "
            ' 9999 " and "9999" count as the same number.
            wc_fonecelular = Trim(tbCliente.Rows(0).Item("fonecelular"))
            '
            sqlInsert.Parameters("pnome").Value = .Item("nome")
            sqlInsert.Parameters("pcodpessoa").Value = .Item("codpessoa")
            sqlInsert.Parameters("pcpf").Value = .Item("cpf")
            sqlInsert.Parameters("pcnpj").Value = .Item("cnpj")
            sqlInsert.Parameters("pcodsexo").Value = .Item("codsexo")
            sqlInsert.Parameters("pcodecivil").Value = .Item("codecivil")
            sqlInsert.Parameters("pcodgrupo1").Value = .Item("codgrupo1")
            sqlInsert.Parameters("pcodgrupo2").Value = .Item("codgrupo2")
            sqlInsert.Parameters("pnascimento").Value = .Item("nascimento")
            sqlInsert.Parameters("pdiames").Value = .Item("diames")
            sqlInsert.Parameters("pcep").Value = .Item("cep")
            sqlInsert.Parameters("ptipologradouro").Value = .Item("tipologradouro")
            sqlInsert.Parameters("plogradouro").Value = .Item("logradouro")
            sqlInsert.Parameters("pnumero").Value = .Item("numero")
            sqlInsert.Parameters("pcomplemento").Value = .Item("complemento")
            sqlInsert.Parameters("pbairro").Value = .Item("bairro")
            sqlInsert.Parameters("pcidade").Value = .Item("cidade")
            sqlInsert.Parameters("pestado").Value = .Item("estado")
            sqlInsert.Parameters("pfonecelular").Value = wc_fonecelular
            sqlInsert.Parameters("pfoneres").Value = .Item("foneres")
            sqlInsert.Parameters("pfonecom").Value = .Item("fonecom")
            sqlInsert.Parameters("pemail").Value = .Item("email")
            ' Both insert and update stamp datacadastro with the clock of the machine running this
            ' code, not a value from tbCliente.
            sqlInsert.Parameters("pdatacadastro").Value = Now()
            sqlInsert.Parameters("pobs").Value = .Item("obs")
            If wc_operacao = "A" Then
                sqlInsert.Parameters("pcodigo").Value = .Item("codigo")
            Else
                sqlInsert.Parameters("pcod_lojacadastro").Value = wn_codigoloja
                sqlInsert.Parameters("pcod_usuariocadastro").Value = wn_codusuario
            End If
        End With
        '
        Dim cmdUp As New SqlCommand
        cmdUp.Connection = conSQL
        ' After an insert, earlier sales recorded only by CPF/CNPJ are attached to the new
        ' customer code. The codcliente is null condition leaves sales that already belong to some
        ' customer untouched.
        cmdUp.CommandText = "update venda_cabec set codcliente=@pcodcliente " +
            "where cpfcnpj=@pcpfcnpj and codcliente is null"
        cmdUp.Parameters.Add("pcodcliente", SqlDbType.Int)
        cmdUp.Parameters.Add("pcpfcnpj", SqlDbType.VarChar)
        '
        Dim sqlCheck As New SqlCommand
        sqlCheck.Connection = conSQL
        ' Counts customers that already have this phone. On an update, the count includes the
        ' record being edited if it already has this number.
        sqlCheck.CommandText = "select isnull(count(codigo),0) as qtdfone from clientes where fonecelular = @pfonecelular"
        sqlCheck.Parameters.Add("pfonecelular", SqlDbType.VarChar)
        sqlCheck.Parameters("pfonecelular").Value = wc_fonecelular
        '
        Dim wn_ciclo As Integer, wn_codigo As Integer
        wn_ciclo = 0
        wn_codigo = 0
        '
        Dim Cmd As SqlTransaction
        Try
            abrir_cnSQL(conSQL)
            ' All three commands must be given this transaction. A command on a connection with an
            ' open transaction and no Transaction set fails.
            Cmd = conSQL.BeginTransaction()
            sqlInsert.Transaction = Cmd
            cmdUp.Transaction = Cmd
            sqlCheck.Transaction = Cmd
        Catch ex As Exception
            fechar_cn(conSQL)
            dtRet.Rows(0).Item("mensagem") = "Não foi possível conexão com o Banco de Dados."
            dtRet.Rows(0).Item("codigo") = 0
            dtRet.Rows(0).Item("vf") = False
            Return dtRet
        End Try
        '
        Try
            ' An empty phone skips the query, so wn_ciclo stays 0 and the save goes ahead.
            If wc_fonecelular <> "" Then
                wn_ciclo = sqlCheck.ExecuteScalar
            End If
            ' Rejection needs more than 3 existing matches. With 3 customers on the number, the
            ' save proceeds and makes a fourth; with 4, it returns the message. Commit here only
            ' closes a transaction that has run nothing but the count.
            If wn_ciclo > 3 Then
                Cmd.Commit()
                fechar_cn(conSQL)
                dtRet.Rows(0).Item("mensagem") = "TELEFONE CELULAR JÁ CADASTRADO PARA OUTRO CLIENTE."
                dtRet.Rows(0).Item("codigo") = 0
                dtRet.Rows(0).Item("vf") = False
            Else
                '
                If wc_operacao = "A" Then
                    sqlInsert.ExecuteNonQuery()
                Else
                    ' ExecuteScalar returns the first column of the first result set, which is the
                    ' int cast of scope_identity from the batch.
                    wn_codigo = sqlInsert.ExecuteScalar
                    '
                    cmdUp.Parameters("pcodcliente").Value = wn_codigo
                    ' codpessoa 1 matches sales by cpf, and any other value by cnpj. For example,
                    ' codpessoa 2 links the sales whose cpfcnpj equals the cnpj column.
                    cmdUp.Parameters("pcpfcnpj").Value = IIf(tbCliente.Rows(0).Item("codpessoa") = 1, tbCliente.Rows(0).Item("cpf"), tbCliente.Rows(0).Item("cnpj"))
                    cmdUp.ExecuteNonQuery()
                End If
                '
                Cmd.Commit()
                fechar_cn(conSQL)
                dtRet.Rows(0).Item("mensagem") = ""
                dtRet.Rows(0).Item("codigo") = wn_codigo
                dtRet.Rows(0).Item("vf") = True
            End If
            '
        Catch ex As Exception
            ' Rollback can itself throw, for example when the connection has dropped. The nested
            ' Try then replaces the original error with a generic connection message.
            Try
                Cmd.Rollback()
                fechar_cn(conSQL)
                ' The database error text is passed straight to the caller in mensagem.
                dtRet.Rows(0).Item("mensagem") = ex.Message
                dtRet.Rows(0).Item("codigo") = 0
                dtRet.Rows(0).Item("vf") = False
            Catch exx As Exception
                fechar_cn(conSQL)
                dtRet.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRet.Rows(0).Item("codigo") = 0
                dtRet.Rows(0).Item("vf") = False
            End Try
        End Try
        '
        Return dtRet
    End Function
    ''' <summary>
    ''' Returns up to 100 customers whose name contains wc_partenome, ordered by name. The accent-
    ''' and case-insensitive collation makes "jose" match "JOSÉ". The fragment is placed inside the
    ''' LIKE pattern, so an empty fragment matches every name, and a % or _ typed by the user acts
    ''' as a wildcard.
    ''' </summary>
    Public Function buscar_cliente_nome(wn_registro As Integer, wc_partenome As String) As DataTable
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString() = string_conexao(wn_registro)
        '
        Dim dtRet As New DataTable("retorno")
        Dim daGrid As SqlDataAdapter
        '
        Dim sqlSelect As New SqlCommand
        sqlSelect.Connection = conSQL
        sqlSelect.CommandText = "select top 100 nome,codpessoa,cpf,cnpj from clientes " +
            "where (nome LIKE '%' + @pnome + '%' COLLATE LATIN1_GENERAL_CI_AI) order by nome"
        sqlSelect.Parameters.Add("pnome", SqlDbType.VarChar)
        sqlSelect.Parameters("pnome").Value = wc_partenome
        Try
            daGrid = New SqlDataAdapter(sqlSelect)
            ' Fill opens the closed connection itself and closes it again afterwards, so this
            ' function needs no abrir_cnSQL or fechar_cn.
            daGrid.Fill(dtRet)
        Catch ex As Exception
            ' Clearing the columns lets callers tell a failure (no columns) from a search with no
            ' matches (columns but no rows).
            dtRet.Columns.Clear()
        End Try
        Return dtRet
        'dtRet vazio ou vários clientes
    End Function
    ''' <summary>
    ''' Returns the newest wn_top sale item lines of one customer, with the product's barcode,
    ''' brand, model, colour, size, category, quantity, net price, order, date and store. Because
    ''' every join is inner, an item is left out when any of its product lookups has no matching
    ''' row. Items that share a dtvenda come back in no guaranteed order.
    ''' </summary>
    Public Function buscar_compras_cliente(wn_registro As Integer, wn_codcliente As Integer, wn_top As Integer) As DataTable
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString() = string_conexao(wn_registro)
        '
        Dim dtRet As New DataTable("retorno")
        Dim daGrid As SqlDataAdapter
        '
        Dim sqlSelect As New SqlCommand
        sqlSelect.Connection = conSQL
        sqlSelect.CommandText = "select top (@ptop) produto.codbarras,marca.descricao as descricao_marca,modelo.descricao as descricao_modelo," +
            "modelo_cor.cor_aux,tamanho.descricao as descricao_tamanho,categoria.descricao as descricao_categoria," +
            "venda_item.qtde,venda_item.precoliquido,venda_cabec.pedido,venda_cabec.dtvenda,loja.fantasia" +
            " from venda_item" +
            " inner join venda_cabec on venda_item.cod_venda=venda_cabec.codigo" +
            " inner join loja on venda_cabec.cod_loja=loja.codigo" +
            " inner join produto on venda_item.cod_produto=produto.codigo" +
            " inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo" +
            " inner join modelo on modelo_cor.cod_modelo=modelo.codigo" +
            " inner join marca on modelo.cod_marca=marca.codigo" +
            " inner join tamanho on produto.cod_tamanho=tamanho.codigo" +
            " inner join categoria on modelo.cod_categoria=categoria.codigo" +
            " where venda_cabec.codcliente = @pcodcliente" +
            " order by venda_cabec.dtvenda desc"
        sqlSelect.Parameters.Add("pcodcliente", SqlDbType.Int)
        sqlSelect.Parameters.Add("ptop", SqlDbType.Int)
        sqlSelect.Parameters("pcodcliente").Value = wn_codcliente
        ' TOP (@ptop) takes the row limit as a parameter. A value of 0 returns no rows, and a
        ' negative value makes SQL Server raise an error, which ends in the column-less result
        ' below.
        sqlSelect.Parameters("ptop").Value = wn_top
        '
        Try
            daGrid = New SqlDataAdapter(sqlSelect)
            daGrid.Fill(dtRet)
        Catch ex As Exception
            dtRet.Columns.Clear()
        End Try
        Return dtRet
    End Function
    ''' <summary>
    ''' Returns one row of three flags saying whether the customer still has defect records not in
    ''' status 4, bags in status 1 or 2, or any credit contract. On any error the columns are
    ''' removed instead, so a caller cannot mistake a failure for three False flags.
    ''' </summary>
    Public Function cliente_bloqueio_exclusao_LGPD(wn_registro As Integer, wn_codcli As Integer) As DataTable
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString() = string_conexao(wn_registro)
        '
        Dim dtRet As New DataTable("retorno")
        '
        dtRet.Columns.Add("defeito", GetType(Boolean))
        dtRet.Columns.Add("sacola", GetType(Boolean))
        dtRet.Columns.Add("crediario", GetType(Boolean))
        dtRet.Rows.Add()
        dtRet.Rows(0).Item("defeito") = False
        dtRet.Rows(0).Item("sacola") = False
        dtRet.Rows(0).Item("crediario") = False
        '
        Dim sqlSelect As New SqlCommand
        sqlSelect.Connection = conSQL
        ' One command object is reused for the three queries. Only CommandText changes, and the
        ' pcodcli parameter stays bound throughout.
        sqlSelect.Parameters.Add("pcodcli", SqlDbType.Int)
        sqlSelect.Parameters("pcodcli").Value = wn_codcli

        '
        Dim wn_count As Integer
        Try
            abrir_cnSQL(conSQL)
            '
            sqlSelect.CommandText = "select isnull(sum(codigo),0) from defeito where codcliente=@pcodcli and cod_status<>4"
            wn_count = sqlSelect.ExecuteScalar()
            If wn_count <> 0 Then dtRet.Rows(0).Item("defeito") = True
            '
            sqlSelect.CommandText = "select isnull(sum(codigo),0) from sacola_cabec where codcliente=@pcodcli and (cod_status=1 or cod_status=2)"
            wn_count = sqlSelect.ExecuteScalar()
            If wn_count <> 0 Then dtRet.Rows(0).Item("sacola") = True
            '
            sqlSelect.CommandText = "select isnull(sum(codigo),0) from cred_contrato where codcli=@pcodcli"
            wn_count = sqlSelect.ExecuteScalar()
            If wn_count <> 0 Then dtRet.Rows(0).Item("crediario") = True
            '
            fechar_cn(conSQL)
        Catch ex As Exception
            fechar_cn(conSQL)
            dtRet.Columns.Clear()
        End Try
        Return dtRet
    End Function
    ''' <summary>
    ''' Anonymizes a customer in place rather than deleting the row. It sets bloqueiosms and
    ''' exclusaoLGPD to 1, replaces the name with wc_chavenome, blanks the text fields, writes NULL
    ''' to dates and resets codes to 1 and amounts to 0. cpf, cnpj, codpessoa and the group codes
    ''' are not in the statement and keep their values.
    ''' </summary>
    Public Function excluir_cliente_LGPD(wn_registro As Integer, wn_codcli As Integer, wc_chavenome As String) As DataTable
        Dim conSQL As New SqlConnection
        conSQL.ConnectionString() = string_conexao(wn_registro)
        '
        Dim dtRet As New DataTable("retorno")
        '
        dtRet.Columns.Add("mensagem", GetType(String))
        dtRet.Columns.Add("vf", GetType(Boolean))
        dtRet.Rows.Add()
        dtRet.Rows(0).Item("mensagem") = ""
        dtRet.Rows(0).Item("vf") = False
        '
        Dim sqlUpdate As New SqlCommand
        sqlUpdate.Connection = conSQL
        sqlUpdate.CommandText = "update clientes set bloqueiosms=1,exclusaoLGPD=1,nome=@pnome,codsexo=@pcodsexo,codecivil=@pcodecivil,nascimento=@pnascimento,diames=@pdiames,cep=@pcep,tipologradouro=@ptipologradouro," +
            "logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado," +
            "fonecelular=@pfonecelular,foneres=@pfoneres,fonecom=@pfonecom,email=@pemail,datacadastro=@pdatacadastro,obs=@pobs," +
            "rg_numero=@prg_numero," +
            "rg_data=@prg_data," +
            "rg_orgao=@prg_orgao," +
            "cpt=@pcpt," +
            "cptserie=@pcptserie," +
            "nomeconjuge=@pnomeconjuge," +
            "cpfconjuge=@pcpfconjuge," +
            "nomepai=@pnomepai," +
            "nomemae=@pnomemae," +
            "cod_nacionalidade=@pcod_nacionalidade," +
            "naturalcidade=@pnaturalcidade," +
            "naturalestado=@pnaturalestado," +
            "cod_escolaridade=@pcod_escolaridade," +
            "cod_tiporesidencia=@pcod_tiporesidencia," +
            "temporesidencia=@ptemporesidencia," +
            "valoraluguel=@pvaloraluguel," +
            "fantasia=@pfantasia," +
            "contato=@pcontato," +
            "nascconjuge=@pnascconjuge," +
            "qtdfilhos=@pqtdfilhos," +
            "obscrediario=@pobscrediario" +
            " where codigo=@pcodigo"
        sqlUpdate.Parameters.Add("pnome", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcodsexo", SqlDbType.Int)
        sqlUpdate.Parameters.Add("pcodecivil", SqlDbType.Int)
        sqlUpdate.Parameters.Add("pnascimento", SqlDbType.Date)
        sqlUpdate.Parameters.Add("pdiames", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcep", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("plogradouro", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pnumero", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pbairro", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcidade", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pestado", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pfonecelular", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pfoneres", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pfonecom", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pemail", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
        sqlUpdate.Parameters.Add("pobs", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("prg_numero", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("prg_data", SqlDbType.Date)
        sqlUpdate.Parameters.Add("prg_orgao", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcpt", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcptserie", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pnomeconjuge", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcpfconjuge", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pnomepai", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pnomemae", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcod_nacionalidade", SqlDbType.Int)
        sqlUpdate.Parameters.Add("pnaturalcidade", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pnaturalestado", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcod_escolaridade", SqlDbType.Int)
        sqlUpdate.Parameters.Add("pcod_tiporesidencia", SqlDbType.Int)
        sqlUpdate.Parameters.Add("ptemporesidencia", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pvaloraluguel", SqlDbType.Decimal)
        sqlUpdate.Parameters.Add("pfantasia", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pcontato", SqlDbType.VarChar)
        sqlUpdate.Parameters.Add("pnascconjuge", SqlDbType.Date)
        sqlUpdate.Parameters.Add("pqtdfilhos", SqlDbType.Int)
        sqlUpdate.Parameters.Add("pobscrediario", SqlDbType.VarChar)

        sqlUpdate.Parameters.Add("pcodigo", SqlDbType.Int)

        sqlUpdate.Parameters("pnome").Value = wc_chavenome
        sqlUpdate.Parameters("pcodsexo").Value = 1
        sqlUpdate.Parameters("pcodecivil").Value = 1
        ' Dates get DBNull.Value, which writes SQL NULL, while text columns receive empty strings
        ' instead of NULL.
        sqlUpdate.Parameters("pnascimento").Value = System.DBNull.Value
        sqlUpdate.Parameters("pdiames").Value = ""
        sqlUpdate.Parameters("pcep").Value = ""
        sqlUpdate.Parameters("ptipologradouro").Value = ""
        sqlUpdate.Parameters("plogradouro").Value = ""
        sqlUpdate.Parameters("pnumero").Value = ""
        sqlUpdate.Parameters("pcomplemento").Value = ""
        sqlUpdate.Parameters("pbairro").Value = ""
        sqlUpdate.Parameters("pcidade").Value = ""
        sqlUpdate.Parameters("pestado").Value = ""
        sqlUpdate.Parameters("pfonecelular").Value = ""
        sqlUpdate.Parameters("pfoneres").Value = ""
        sqlUpdate.Parameters("pfonecom").Value = ""
        sqlUpdate.Parameters("pemail").Value = ""
        ' datacadastro is stamped with the current time, like a normal save.
        sqlUpdate.Parameters("pdatacadastro").Value = Now()
        sqlUpdate.Parameters("pobs").Value = ""
        sqlUpdate.Parameters("prg_numero").Value = ""
        sqlUpdate.Parameters("prg_data").Value = System.DBNull.Value
        sqlUpdate.Parameters("prg_orgao").Value = ""
        sqlUpdate.Parameters("pcpt").Value = ""
        sqlUpdate.Parameters("pcptserie").Value = ""
        sqlUpdate.Parameters("pnomeconjuge").Value = ""
        sqlUpdate.Parameters("pcpfconjuge").Value = ""
        sqlUpdate.Parameters("pnomepai").Value = ""
        sqlUpdate.Parameters("pnomemae").Value = ""
        sqlUpdate.Parameters("pcod_nacionalidade").Value = 1
        sqlUpdate.Parameters("pnaturalcidade").Value = ""
        sqlUpdate.Parameters("pnaturalestado").Value = ""
        sqlUpdate.Parameters("pcod_escolaridade").Value = 1
        sqlUpdate.Parameters("pcod_tiporesidencia").Value = 1
        sqlUpdate.Parameters("ptemporesidencia").Value = ""
        sqlUpdate.Parameters("pvaloraluguel").Value = 0
        sqlUpdate.Parameters("pfantasia").Value = ""
        sqlUpdate.Parameters("pcontato").Value = ""
        sqlUpdate.Parameters("pnascconjuge").Value = System.DBNull.Value
        sqlUpdate.Parameters("pqtdfilhos").Value = 0
        sqlUpdate.Parameters("pobscrediario").Value = ""

        sqlUpdate.Parameters("pcodigo").Value = wn_codcli
        '
        Dim cmdDel As New SqlCommand
        cmdDel.Connection = conSQL
        ' The four deletes remove the customer's rows from clientes_enderecos, clientes_fones,
        ' clientes_internet and clientes_renda, all matched on codcli.
        cmdDel.CommandText = "delete from clientes_enderecos where codcli=@pcodcli"
        cmdDel.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDel.Parameters("pcodcli").Value = wn_codcli
        '
        Dim cmdDel2 As New SqlCommand
        cmdDel2.Connection = conSQL
        cmdDel2.CommandText = "delete from clientes_fones where codcli=@pcodcli"
        cmdDel2.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDel2.Parameters("pcodcli").Value = wn_codcli
        '
        Dim cmdDel3 As New SqlCommand
        cmdDel3.Connection = conSQL
        cmdDel3.CommandText = "delete from clientes_internet where codcli=@pcodcli"
        cmdDel3.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDel3.Parameters("pcodcli").Value = wn_codcli
        '
        Dim cmdDel4 As New SqlCommand
        cmdDel4.Connection = conSQL
        cmdDel4.CommandText = "delete from clientes_renda where codcli=@pcodcli"
        cmdDel4.Parameters.Add("pcodcli", SqlDbType.Int)
        cmdDel4.Parameters("pcodcli").Value = wn_codcli
        '
        Dim Cmd As SqlTransaction
        Try
            abrir_cnSQL(conSQL)
            ' All five commands share one transaction. A command left without it would fail while
            ' the transaction is open on this connection.
            Cmd = conSQL.BeginTransaction()
            sqlUpdate.Transaction = Cmd
            cmdDel.Transaction = Cmd
            cmdDel2.Transaction = Cmd
            cmdDel3.Transaction = Cmd
            cmdDel4.Transaction = Cmd
        Catch ex As Exception
            fechar_cn(conSQL)
            ' On a connection failure mensagem stays empty, and only vf reports the failure.
            dtRet.Rows(0).Item("vf") = False
            Return dtRet
        End Try
        '
        Try
            ' The update runs before the deletes, and any failure rolls all five back, so a
            ' customer is never left half anonymized. A wn_codcli that matches no row still
            ' commits and returns vf True, because affected row counts are not checked.
            sqlUpdate.ExecuteNonQuery()
            cmdDel.ExecuteNonQuery()
            cmdDel2.ExecuteNonQuery()
            cmdDel3.ExecuteNonQuery()
            cmdDel4.ExecuteNonQuery()
            Cmd.Commit()
            fechar_cn(conSQL)
            dtRet.Rows(0).Item("vf") = True
        Catch ex As Exception
            Try
                Cmd.Rollback()
                fechar_cn(conSQL)
                ' Err.Description is read from VB's Err object, which the Catch fills from the
                ' caught exception, so it carries the database error text.
                dtRet.Rows(0).Item("mensagem") = Err.Description
                dtRet.Rows(0).Item("vf") = False
            Catch exx As Exception
                fechar_cn(conSQL)
                dtRet.Rows(0).Item("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                dtRet.Rows(0).Item("vf") = False
            End Try
        End Try
        Return dtRet
    End Function
End Module
End Namespace
