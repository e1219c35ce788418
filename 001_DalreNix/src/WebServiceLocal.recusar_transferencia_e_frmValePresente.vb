' Each routine opens its own SqlClient connection from a registry number, prepares all its
' parameterized commands first, and reports through a returned DataTable or DataSet instead of
' letting exceptions escape. The transfer refusal runs in one transaction: it reads the transfer's
' status and group, decides whether the linked marketplace order must move from status 5 to 11,
' writes that order's status history and an auto-refusal row, and sets the transfer to status 5.
' The voucher sale and reload also use one transaction each. They take the date from the database
' clock and compute validity from the period settings table. Each logs a history row whose code is
' returned to the caller. The two lookups read a voucher by its number, and one of them also loads
' the voucher's history.
Imports System.Data.SqlClient
Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Returns one row: vf is True only when the refusal committed. Otherwise mensagem holds the
    ''' concurrency message or the exception text, and nothing is written. wn_codpedidomp is the
    ''' marketplace order tied to the transfer. wn_codloja is stored only in the auto-refusal row.
    ''' </summary>
    Public Function recusar_saida_transferencia_servidor(ByVal wn_registro As Integer, ByVal wn_codigotransferencia As Integer, ByVal wn_codigousuario As Integer, ByVal wn_codpedidomp As Integer, ByVal wc_obs As String, ByVal wn_codloja As Integer) As DataTable
        Dim tabelacc As DataTable
        Dim cn As New SqlClient.SqlConnection

        cn.ConnectionString = string_conexao(wn_registro)

        ' Row 0 starts as a failure with an empty message, so every early return and every caught
        ' error still hands back a readable result.
        tabelacc = New DataTable("retorno")
        tabelacc.Columns.Add("mensagem", GetType(System.String))
        tabelacc.Columns.Add("vf", GetType(System.Boolean))

        tabelacc.Rows.Add()
        tabelacc.Rows(0)("mensagem") = ""
        tabelacc.Rows(0)("vf") = False

        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select cod_status,mpgrupo from transferencia where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cmdup As New SqlClient.SqlCommand
        cmdup.Connection = cn
        ' Status 5 is the value written to a refused transfer, and the group count below leaves
        ' out transfers already at 5.
        cmdup.CommandText = "update transferencia set cod_status=5 where codigo=@pcodigo"
        cmdup.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdup.Parameters("pcodigo").Value = wn_codigotransferencia

        Dim cmdmp As New SqlClient.SqlCommand
        cmdmp.Connection = cn
        cmdmp.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cmdmp.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdmp.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmdupmp_pedido As New SqlClient.SqlCommand
        cmdupmp_pedido.Connection = cn
        ' pcod_status is left empty here and filled with 11 just before the update runs.
        cmdupmp_pedido.CommandText = "update mp_pedido set cod_status=@pcod_status where codigo=@pcodigo"
        cmdupmp_pedido.Parameters.Add("pcod_status", SqlDbType.Int)
        cmdupmp_pedido.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdupmp_pedido.Parameters("pcodigo").Value = wn_codpedidomp

        Dim cmdinsstatushist As New SqlClient.SqlCommand
        cmdinsstatushist.Connection = cn
        cmdinsstatushist.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values (@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cmdinsstatushist.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdinsstatushist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdinsstatushist.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmdinsstatushist.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        ' The movement date comes from the web server's Today, not from the database clock as in
        ' the voucher routines.
        cmdinsstatushist.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmdinsstatushist.Parameters.Add("pobs", SqlDbType.VarChar)
        cmdinsstatushist.Parameters("pcod_pedido").Value = wn_codpedidomp
        cmdinsstatushist.Parameters("pcod_usuario").Value = wn_codigousuario
        cmdinsstatushist.Parameters("pdtmovimento").Value = Today
        cmdinsstatushist.Parameters("pobs").Value = wc_obs

        Dim cmd_maxctg As New SqlClient.SqlCommand
        cmd_maxctg.Connection = cn
        ' Counts the other transfers in the same group that are not yet refused. A result of zero
        ' means this refusal leaves the group with no live transfer, and only then is the order
        ' updated.
        cmd_maxctg.CommandText = "select isnull(count(codigo),0) as qtd from transferencia where mpgrupo=@pmpgrupo and cod_status<>5 and codigo<>@pcodigo"
        cmd_maxctg.Parameters.Add("pmpgrupo", SqlDbType.Int)
        cmd_maxctg.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim cmdautorecusa As New SqlClient.SqlCommand
        cmdautorecusa.Connection = cn
        ' This row is written on every successful refusal, whether the transfer is grouped or not
        ' and whether the order was updated or not.
        cmdautorecusa.CommandText = "insert into mp_autorecusa (cod_pedido,cod_loja) values (@pcod_pedido,@pcod_loja)"
        cmdautorecusa.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmdautorecusa.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdautorecusa.Parameters("pcod_pedido").Value = wn_codpedidomp
        cmdautorecusa.Parameters("pcod_loja").Value = wn_codloja

        Dim trans As SqlTransaction
        Dim wn_status As Integer = 0
        Dim wn_codmpstatus As Integer = 0
        Dim wn_mpgrupo As Integer = 0
        Dim wn_qtd As Integer = 0
        Dim wb_atualizarmppedido As Boolean = False

        Try
            ' Opening the connection and starting the transaction share one Try. A connection
            ' failure therefore returns at once with Err.Description, and no command has run.
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            ' Every command must be enlisted here, because SqlClient throws when a command runs on
            ' a connection with a pending local transaction and its Transaction is not set.
            cmd.Transaction = trans
            cmdup.Transaction = trans
            cmdmp.Transaction = trans
            cmdupmp_pedido.Transaction = trans
            cmdinsstatushist.Transaction = trans
            cmd_maxctg.Transaction = trans
            cmdautorecusa.Transaction = trans

        Catch ex As Exception
            fechar_cn(cn)
            tabelacc.Rows(0)("mensagem") = Err.Description
            tabelacc.Rows(0)("vf") = False
            Return tabelacc
        End Try

        Dim wb_vf As Boolean = True
        Try
            Dim cmdres As SqlClient.SqlDataReader
            cmdres = cmd.ExecuteReader()
            ' If no transfer matches, wn_status and wn_mpgrupo stay 0, and the refusal goes on as
            ' if the transfer were ungrouped.
            If cmdres.Read Then
                wn_status = cmdres.GetInt32(0)
                wn_mpgrupo = cmdres.GetInt32(1)
            End If
            cmdres.Close()

            ' A status of 3 or above, for example 3 or 4, stops the refusal with the concurrency
            ' message. Only statuses below 3 continue.
            If wn_status >= 3 Then
                tabelacc.Rows(0)("mensagem") = "Status da Transferência foi alterado por outro usuário. Transferência não pode ser recusada."
                tabelacc.Rows(0)("vf") = False
                wb_vf = False
            End If

            If wb_vf = True Then
                ' A grouped transfer updates the order only when it is the last live one in the
                ' group. For example, with two live transfers in group 7, refusing the first gives
                ' wn_qtd 1 and leaves the order alone. Refusing the second then gives 0 and moves
                ' the order to 11.
                If wn_mpgrupo <> 0 Then
                    cmd_maxctg.Parameters("pmpgrupo").Value = wn_mpgrupo
                    cmd_maxctg.Parameters("pcodigo").Value = wn_codigotransferencia
                    wn_qtd = CInt(cmd_maxctg.ExecuteScalar())
                    If wn_qtd = 0 Then wb_atualizarmppedido = True
                Else
                    wb_atualizarmppedido = True
                End If
            End If

            ' ExecuteScalar returns Nothing when the order row does not exist, and CInt(Nothing)
            ' yields 0. For an ungrouped transfer, that 0 fails the status-5 check below.
            wn_codmpstatus = CInt(cmdmp.ExecuteScalar())
            If wb_atualizarmppedido = True Then
                ' Only ungrouped transfers require the order to still be at status 5. For grouped
                ' transfers the status just read is not checked.
                If wn_mpgrupo = 0 Then
                    If wn_codmpstatus <> 5 Then
                        tabelacc.Rows(0)("mensagem") = "Status do pedido Marketplace/Site foi alterado por outro usuário. Transferência não pode ser efetivada."
                        tabelacc.Rows(0)("vf") = False
                        wb_vf = False
                    End If
                End If
            End If

            If wb_vf = True Then

                ' The order update and its history row use the same from and to statuses, 5 to 11,
                ' so the history matches the change made in the same transaction.
                If wb_atualizarmppedido = True Then
                    cmdupmp_pedido.Parameters("pcod_status").Value = 11
                    cmdinsstatushist.Parameters("pcod_statusde").Value = 5
                    cmdinsstatushist.Parameters("pcod_statuspara").Value = 11
                    cmdupmp_pedido.ExecuteNonQuery()
                    cmdinsstatushist.ExecuteNonQuery()
                End If

                ' The transfer is set to 5 and the auto-refusal row is added whether or not the
                ' order was touched.
                cmdup.ExecuteNonQuery()
                cmdautorecusa.ExecuteNonQuery()

                tabelacc.Rows(0)("mensagem") = ""
                tabelacc.Rows(0)("vf") = True
            End If

            ' The transaction commits only when every check passed. A failed check rolls back, and
            ' no write has run on that path.
            If wb_vf = True Then
                tabelacc.Rows(0)("mensagem") = ""
                tabelacc.Rows(0)("vf") = True
                trans.Commit()
            Else
                trans.Rollback()
            End If

            fechar_cn(cn)
        Catch ex As Exception
            ' Rollback sits in its own Try so that its failure is swallowed. The original
            ' exception message is what reaches mensagem.
            Try
                trans.Rollback()
            Catch ex1 As Exception
            End Try
            fechar_cn(cn)
            tabelacc.Rows(0)("mensagem") = ex.Message
            tabelacc.Rows(0)("vf") = False
        End Try

        Return tabelacc

    End Function
#Region "[VENDA VALE PRESENTE]"
    ''' <summary>
    ''' Sells voucher wc_numero for store wn_loja, with wn_valor as both the initial value and the
    ''' balance. On success, mensagem echoes the number and codigo holds the new history row's code,
    ''' not the voucher's code. emissao and validade carry the dates stored. On failure, vf is False
    ''' and codigo is 0.
    ''' </summary>
    Function frmValePresente_vender(ByVal wn_registro As Integer, ByVal wc_numero As String, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim t As DataTable

        cn.ConnectionString = string_conexao(wn_registro)

        t = New DataTable("retorno")
        t.Columns.Add("mensagem", GetType(System.String))
        t.Columns.Add("codigo", GetType(System.Int32))
        t.Columns.Add("vf", GetType(System.Boolean))
        t.Columns.Add("emissao", GetType(System.DateTime))
        t.Columns.Add("validade", GetType(System.DateTime))

        t.Rows.Add()
        t.Rows(0)("codigo") = 0
        t.Rows(0)("mensagem") = ""
        t.Rows(0)("vf") = False

        ' wd_validade keeps today's date from the web server when the settings read finds no row
        ' or a period type other than 1, 2 or 3.
        Dim wd_validade As Date = Today
        Dim wd_emissaovale As Date = Today
        Dim wc_hora As String

        Dim wn_tipoperiodo As Integer = 0
        Dim wn_periodo As Integer = 0

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        ' The emission date is taken from the database server's clock, so sales from any client
        ' share one date source.
        cmd1.CommandText = "select getdate()"

        Dim cmdres As SqlClient.SqlDataReader
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        ' Only the first row returned is read. With no row, both period values stay 0 and no
        ' validity is computed.
        cmd.CommandText = "select tipoperiodo,periodo from valepresenteparametros"

        Dim cmdins As New SqlClient.SqlCommand
        cmdins.Connection = cn
        cmdins.CommandText = "insert into valepresente (numero,cod_loja,dtemissao,valorinicial,valorsaldo,dtvalidade,liberaimp,liberacomp) values (@pnumero,@pcod_loja,@pdtemissao,@pvalorinicial,@pvalorsaldo,@pdtvalidade,0,0)"
        cmdins.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmdins.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdins.Parameters.Add("pdtemissao", SqlDbType.Date)
        cmdins.Parameters.Add("pvalorinicial", SqlDbType.Decimal)
        cmdins.Parameters.Add("pvalorsaldo", SqlDbType.Decimal)
        cmdins.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmdins.Parameters("pnumero").Value = wc_numero
        cmdins.Parameters("pcod_loja").Value = wn_loja
        cmdins.Parameters("pvalorinicial").Value = wn_valor
        cmdins.Parameters("pvalorsaldo").Value = wn_valor

        Dim cmdmaxcodigovale As New SqlClient.SqlCommand
        cmdmaxcodigovale.Connection = cn
        cmdmaxcodigovale.CommandText = "select top 1 codigo from valepresente where cod_loja=@pcod_loja and numero=@pnumero order by codigo desc"
        cmdmaxcodigovale.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdmaxcodigovale.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmdmaxcodigovale.Parameters("pcod_loja").Value = wn_loja
        cmdmaxcodigovale.Parameters("pnumero").Value = wc_numero

        Dim cmdinshist As New SqlClient.SqlCommand
        cmdinshist.Connection = cn
        cmdinshist.CommandText = "insert into valepresentehistorico (cod_vale,cod_operacao,data,cod_loja,cod_usuario,valor) values (@pcod_vale,@pcod_operacao,@pdata,@pcod_loja,@pcod_usuario,@pvalor)"
        cmdinshist.Parameters.Add("pcod_vale", SqlDbType.Int)
        cmdinshist.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmdinshist.Parameters.Add("pdata", SqlDbType.Date)
        cmdinshist.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdinshist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdinshist.Parameters.Add("pvalor", SqlDbType.Decimal)
        ' Operation code 1 marks a sale in the voucher history. The reload routine writes 2.
        cmdinshist.Parameters("pcod_operacao").Value = 1
        cmdinshist.Parameters("pcod_loja").Value = wn_loja
        cmdinshist.Parameters("pcod_usuario").Value = wn_usuario
        cmdinshist.Parameters("pvalor").Value = wn_valor

        Dim cmdmaxhist As New SqlClient.SqlCommand
        cmdmaxhist.Connection = cn
        ' Returns the newest history row for a voucher. Because it runs right after the insert
        ' inside the same transaction, that row is the one just written.
        cmdmaxhist.CommandText = "select top 1 codigo from valepresentehistorico where cod_vale=@pcod_vale order by codigo desc"
        cmdmaxhist.Parameters.Add("pcod_vale", SqlDbType.Int)

        Dim wn_codvale As Integer = 0
        Dim wn_codhist As Integer = 0
        Dim trans As SqlTransaction

        Try
            abrir_cnSQL(cn)
            ' The commands are enlisted only after the transaction exists. A failure here returns
            ' the connection message before anything executes.
            trans = cn.BeginTransaction()

            cmd1.Transaction = trans
            cmd.Transaction = trans
            cmdins.Transaction = trans
            cmdmaxcodigovale.Transaction = trans
            cmdinshist.Transaction = trans
            cmdmaxhist.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            t.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            t.Rows(0)("vf") = False
            t.Rows(0)("codigo") = 0
            Return t
        End Try

        Try
            wd_emissaovale = CDate(cmd1.ExecuteScalar())
            wc_hora = strzeron(Hour(wd_emissaovale), 2) & ":" & strzeron(Minute(wd_emissaovale), 2)
            wd_emissaovale = data_sem_hora(wd_emissaovale)

            cmdres = cmd.ExecuteReader()
            If cmdres.Read Then
                wn_tipoperiodo = cmdres.GetInt32(0)
                wn_periodo = cmdres.GetInt32(1)
            End If
            cmdres.Close()

            ' Type 1 adds days, 2 adds months and 3 adds years to the emission date. For example,
            ' with type 2 and period 1, an emission on a month's 31st lands on the 30th of a
            ' 30-day month, because AddMonths clamps to the month's last day.
            Select Case wn_tipoperiodo
                Case 1
                    wd_validade = wd_emissaovale.AddDays(wn_periodo)
                Case 2
                    wd_validade = wd_emissaovale.AddMonths(wn_periodo)
                Case 3
                    wd_validade = wd_emissaovale.AddYears(wn_periodo)
            End Select

            cmdins.Parameters("pdtemissao").Value = wd_emissaovale
            cmdins.Parameters("pdtvalidade").Value = wd_validade
            cmdins.ExecuteNonQuery()

            ' Runs in the same transaction right after the insert. The code of the row with this
            ' store and voucher number is taken as the new voucher's code.
            wn_codvale = CInt(cmdmaxcodigovale.ExecuteScalar())
            cmdinshist.Parameters("pcod_vale").Value = wn_codvale
            cmdinshist.Parameters("pdata").Value = wd_emissaovale
            cmdinshist.ExecuteNonQuery()

            cmdmaxhist.Parameters("pcod_vale").Value = wn_codvale
            ' The code returned to the caller is this history row's code, read before the commit.
            wn_codhist = CInt(cmdmaxhist.ExecuteScalar())

            ' The commit comes after every read and write, so a failure at any step leaves neither
            ' the voucher nor its history row.
            trans.Commit()

            fechar_cn(cn)

            t.Rows(0)("mensagem") = wc_numero
            t.Rows(0)("vf") = True
            t.Rows(0)("codigo") = wn_codhist
            t.Rows(0)("emissao") = wd_emissaovale
            t.Rows(0)("validade") = wd_validade
        Catch ex As Exception
            Try
                trans.Rollback()
                fechar_cn(cn)
                ' A duplicate voucher number is recognised when the constraint name
                ' VALEPRESENTE_NUMERO_UN appears anywhere in the error text, compared without
                ' regard to case. Any other error gets the generic message.
                If InStr(Err.Description, "VALEPRESENTE_NUMERO_UN", CompareMethod.Text) <> 0 Then
                    t.Rows(0)("mensagem") = "Número de Vale Presente já cadastrado."
                Else
                    t.Rows(0)("mensagem") = "Não foi possível cadastrar o Vale Presente. Verifique sua conexão e tente novamente."
                End If
                t.Rows(0)("vf") = False
                t.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                fechar_cn(cn)
                t.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                t.Rows(0)("vf") = False
                t.Rows(0)("codigo") = 0
            End Try
        End Try

        Return t

    End Function
    ''' <summary>
    ''' Reloads an existing voucher by its code. It adds wn_valor to the balance, resets validity to
    ''' the database date plus the configured period, and logs operation 2. Unlike the sale, the
    ''' history date is the caller's wd_datadia. On success, codigo carries the new history row's
    ''' code.
    ''' </summary>
    Function frmValePresente_recarregar(ByVal wn_registro As Integer, ByVal wn_codigo As Integer, ByVal wn_loja As Integer, ByVal wn_usuario As Integer, ByVal wn_valor As Single, ByVal wd_datadia As Date) As DataTable
        Dim cn As New SqlClient.SqlConnection
        Dim t As DataTable

        cn.ConnectionString = string_conexao(wn_registro)

        t = New DataTable("retorno")
        t.Columns.Add("mensagem", GetType(System.String))
        t.Columns.Add("codigo", GetType(System.Int32))
        t.Columns.Add("vf", GetType(System.Boolean))

        t.Rows.Add()
        t.Rows(0)("codigo") = 0
        t.Rows(0)("mensagem") = ""
        t.Rows(0)("vf") = False

        Dim wd_validade As Date = Today
        Dim wd_emissaovale As Date = Today
        Dim wc_hora As String

        Dim wn_tipoperiodo As Integer = 0
        Dim wn_periodo As Integer = 0

        Dim cmd1 As New SqlClient.SqlCommand
        cmd1.Connection = cn
        cmd1.CommandText = "select getdate()"

        Dim cmdres As SqlClient.SqlDataReader
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select tipoperiodo,periodo from valepresenteparametros"

        Dim cmdup As New SqlClient.SqlCommand
        cmdup.Connection = cn
        ' The balance is increased inside SQL against the stored value, not read and rewritten.
        ' The initial value column is left unchanged.
        cmdup.CommandText = "update valepresente set valorsaldo=valorsaldo + @pvalor,dtvalidade=@pdtvalidade where codigo=@pcodigo"
        cmdup.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdup.Parameters.Add("pdtvalidade", SqlDbType.Date)
        cmdup.Parameters.Add("pcodigo", SqlDbType.Int)
        cmdup.Parameters("pvalor").Value = wn_valor
        cmdup.Parameters("pcodigo").Value = wn_codigo

        Dim cmdinshist As New SqlClient.SqlCommand
        cmdinshist.Connection = cn
        cmdinshist.CommandText = "insert into valepresentehistorico (cod_vale,cod_operacao,data,cod_loja,cod_usuario,valor) values (@pcod_vale,@pcod_operacao,@pdata,@pcod_loja,@pcod_usuario,@pvalor)"
        cmdinshist.Parameters.Add("pcod_vale", SqlDbType.Int)
        cmdinshist.Parameters.Add("pcod_operacao", SqlDbType.Int)
        cmdinshist.Parameters.Add("pdata", SqlDbType.Date)
        cmdinshist.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmdinshist.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmdinshist.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmdinshist.Parameters("pcod_vale").Value = wn_codigo
        cmdinshist.Parameters("pcod_operacao").Value = 2
        cmdinshist.Parameters("pdata").Value = wd_datadia
        cmdinshist.Parameters("pcod_loja").Value = wn_loja
        cmdinshist.Parameters("pcod_usuario").Value = wn_usuario
        cmdinshist.Parameters("pvalor").Value = wn_valor

        Dim cmdmaxhist As New SqlClient.SqlCommand
        cmdmaxhist.Connection = cn
        cmdmaxhist.CommandText = "select top 1 codigo from valepresentehistorico where cod_vale=@pcod_vale order by codigo desc"
        cmdmaxhist.Parameters.Add("pcod_vale", SqlDbType.Int)
        cmdmaxhist.Parameters("pcod_vale").Value = wn_codigo

        Dim wn_codhist As Integer = 0
        Dim trans As SqlTransaction

        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()

            cmd1.Transaction = trans
            cmd.Transaction = trans
            cmdup.Transaction = trans
            cmdinshist.Transaction = trans
            cmdmaxhist.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            t.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            t.Rows(0)("vf") = False
            t.Rows(0)("codigo") = 0
            Return t
        End Try

        Try
            wd_emissaovale = CDate(cmd1.ExecuteScalar())
            wc_hora = strzeron(Hour(wd_emissaovale), 2) & ":" & strzeron(Minute(wd_emissaovale), 2)
            wd_emissaovale = data_sem_hora(wd_emissaovale)

            cmdres = cmd.ExecuteReader()
            If cmdres.Read Then
                wn_tipoperiodo = cmdres.GetInt32(0)
                wn_periodo = cmdres.GetInt32(1)
            End If
            cmdres.Close()

            Select Case wn_tipoperiodo
                Case 1
                    wd_validade = wd_emissaovale.AddDays(wn_periodo)
                Case 2
                    wd_validade = wd_emissaovale.AddMonths(wn_periodo)
                Case 3
                    wd_validade = wd_emissaovale.AddYears(wn_periodo)
            End Select

            ' The new validity replaces the old one outright and is counted from today's database
            ' date. Depending on the period settings, a reload can lengthen or shorten the
            ' remaining validity.
            cmdup.Parameters("pdtvalidade").Value = wd_validade
            cmdup.ExecuteNonQuery()
            cmdinshist.ExecuteNonQuery()

            ' Read after the insert in the same transaction, so the newest history row for this
            ' voucher is the one just added.
            wn_codhist = CInt(cmdmaxhist.ExecuteScalar())

            trans.Commit()

            fechar_cn(cn)

            t.Rows(0)("mensagem") = ""
            t.Rows(0)("vf") = True
            t.Rows(0)("codigo") = wn_codhist
        Catch ex As Exception
            ' Every failure after the transaction has started ends here. The voucher balance and
            ' validity are then left as they were before the call.
            Try
                trans.Rollback()
                fechar_cn(cn)
                t.Rows(0)("mensagem") = "Não foi possível cadastrar o Vale Presente. Verifique sua conexão e tente novamente."
                t.Rows(0)("vf") = False
                t.Rows(0)("codigo") = 0
            Catch ex1 As Exception
                fechar_cn(cn)
                t.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                t.Rows(0)("vf") = False
                t.Rows(0)("codigo") = 0
            End Try
        End Try

        Return t

    End Function
    'HISTÓRICO SALDO E HISTÓRICO
    Function consultar_vale_presente_historico_saldo(ByVal wn_registro As Integer, ByVal wc_numero As String) As DataSet
        ' Returns a DataSet whose voucher table is filled by number. When a voucher is found, its
        ' history is also loaded, joined to operation, store and user descriptions, in insertion
        ' order. On any error every table is removed, so callers receive an empty DataSet.
        Dim t As New DataSet
        criar_tabela("valepresente", t, True)
        criar_tabela("valepresentehistorico", t, True)

        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim cmdvale As New SqlClient.SqlCommand
        cmdvale.Connection = cn
        ' diahoje adds the database's current date and time to each voucher row, next to the
        ' store's fantasia.
        cmdvale.CommandText = "select loja.fantasia,valepresente.*,diahoje=getdate() from valepresente inner join loja on valepresente.cod_loja=loja.codigo where valepresente.numero=@pnumero"
        cmdvale.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmdvale.Parameters("pnumero").Value = wc_numero

        Dim cmdhist As New SqlClient.SqlCommand
        cmdhist.Connection = cn
        cmdhist.CommandText = "select valepresenteoperacao.descricao as operacao_descricao,valepresentehistorico.data,loja.fantasia,usuario.descricao as usuario_descricao,valepresentehistorico.valor from valepresentehistorico inner join valepresenteoperacao on valepresentehistorico.cod_operacao=valepresenteoperacao.codigo inner join loja on valepresentehistorico.cod_loja=loja.codigo inner join usuario on valepresentehistorico.cod_usuario=usuario.codigo where valepresentehistorico.cod_vale=@pcod_vale order by valepresentehistorico.codigo"
        cmdhist.Parameters.Add("pcod_vale", SqlDbType.Int)

        Try
            ' The adapter opens the closed connection for Fill and closes it again afterwards,
            ' which is why no explicit open or close appears here.
            Dim da As New SqlClient.SqlDataAdapter(cmdvale)
            da.Fill(t.Tables("valepresente"))

            If t.Tables("valepresente").Rows.Count <> 0 Then
                ' Only the first matching voucher's code is used for the history query. With no
                ' match, the history table stays empty.
                cmdhist.Parameters("pcod_vale").Value = t.Tables("valepresente").Rows(0)("codigo")
                da = New SqlClient.SqlDataAdapter(cmdhist)
                da.Fill(t.Tables("valepresentehistorico"))
            End If
        Catch ex As Exception
            t.Tables.Clear()
        End Try
        Return t
    End Function
    ''' <summary>
    ''' Runs the same voucher query into one table. A failure clears the columns, whereas a number
    ''' with no match leaves the columns in place with zero rows.
    ''' </summary>
    Function consultar_um_vale_presente(ByVal wn_registro As Integer, ByVal wc_numero As String) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)

        Dim t As New DataTable("retorno")

        Dim cmdvale As New SqlClient.SqlCommand
        cmdvale.Connection = cn
        cmdvale.CommandText = "select loja.fantasia,valepresente.*,diahoje=getdate() from valepresente inner join loja on valepresente.cod_loja=loja.codigo where valepresente.numero=@pnumero"
        cmdvale.Parameters.Add("pnumero", SqlDbType.VarChar)
        cmdvale.Parameters("pnumero").Value = wc_numero

        Try
            Dim da As New SqlClient.SqlDataAdapter(cmdvale)
            da.Fill(t)
        Catch ex As Exception
            t.Columns.Clear()
        End Try
        Return t
    End Function
#End Region
End Module
End Namespace
