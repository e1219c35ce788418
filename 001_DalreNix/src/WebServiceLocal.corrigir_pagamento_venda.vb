Imports System.Data.SqlClient
Namespace DalreNix
Partial Module WebServiceLocal

    ' Rebuilds the payments of a sale (types 1 to 3) from tbFormas, as the upload of the sale does:
    ' venda_financeiro rows, their venda_parcelas where the form's table controls them, then the
    ' commission base (wn_bccomissao when some form pays no commission, else vlliquido) and log 54.
    ' Returns the one-row table "retorno" (mensagem, vf); vf is True only after the commit.
    Public Function corrigir_pagamento_venda(wn_registro As Integer, wn_codigoloja As Integer, wn_codigousuario As Integer, wn_chaveretaguarda As Integer, wn_codvendatipo As Integer, wd_datafinanceiro As Date, tbFormas As DataTable, wl_existeformasemcomissao As Boolean, wn_bccomissao As Single) As DataTable
        Dim cn As New SqlConnection(string_conexao(wn_registro))
        Dim dt As New DataTable("retorno")
        dt.Columns.Add("mensagem", GetType(String))
        dt.Columns.Add("vf", GetType(Boolean))
        dt.Rows.Add("", False)

        Dim cm As New SqlCommand("", cn)
        Dim tr As SqlTransaction
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cm.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            Return dt
        End Try

        Try
            Dim wd_hoje As Date = comando_venda(cm, "select getdate()")
            Dim wc_hora As String = strzeron(Hour(wd_hoje), 2) & ":" & strzeron(Minute(wd_hoje), 2)
            wd_hoje = data_sem_hora(wd_hoje)

            ' Instalments go first, as they point to the financial rows.
            comando_venda(cm, "delete from venda_parcelas where cod_venda=@p0", wn_chaveretaguarda)
            comando_venda(cm, "delete from venda_financeiro where cod_origem=@p0 and cod_tipo<=3", wn_chaveretaguarda)

            For Each drForma As DataRow In tbFormas.Rows
                comando_venda(cm, "insert into venda_financeiro (cod_origem,cod_pagto,valor,parcelas,cod_tipo,cod_movimento,data,cod_loja,NSU,TEF,codbandeira,cod_chavevenda,cod_chaveoperacao) values (@p0,@p1,@p2,@p3,@p4,null,@p5,@p6,@p7,@p8,@p9,@p0,null)",
                              wn_chaveretaguarda, drForma("cod_vendapagto"), drForma("valor"), drForma("qtde"), wn_codvendatipo, wd_datafinanceiro, wn_codigoloja, drForma("NSU"), drForma("TEF"), drForma("codbandeira"))

                ' The store's own instalment table wins over the general one.
                Dim tbRegra As DataTable = tabela_venda(cm, "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelasloja on venda_pagto.codigo=venda_pagtoparcelasloja.cod_vendapagto where venda_pagtoparcelasloja.cod_loja=@p0 and venda_pagto.codigo=@p1 and qtdparcelas=@p2", wn_codigoloja, drForma("cod_vendapagto"), drForma("qtde"))
                If tbRegra.Rows.Count = 0 Then
                    tbRegra = tabela_venda(cm, "select periodicidade,controleativo,taxa,tabeladiferenciada,antecipar from venda_pagto inner join venda_pagtoparcelas on venda_pagto.codigo=venda_pagtoparcelas.cod_vendapagto where venda_pagto.codigo=@p0 and qtdparcelas=@p1", drForma("cod_vendapagto"), drForma("qtde"))
                End If
                If tbRegra.Rows.Count = 0 OrElse tbRegra.Rows(0)("controleativo") = False Then Continue For

                Dim drRegra As DataRow = tbRegra.Rows(0)
                Dim wn_taxa As Single = drRegra("taxa")
                ' First due date: financial date + periodicidade (0), the 7th/15th/22nd/30th of the
                ' next month by the day's band (1), or the financial date itself.
                Dim wd_base As Date = wd_datafinanceiro
                If drRegra("tabeladiferenciada") = 0 Then
                    wd_base = wd_datafinanceiro.AddDays(drRegra("periodicidade"))
                ElseIf drRegra("tabeladiferenciada") = 1 Then
                    Dim wd_mes As Date = wd_datafinanceiro.AddMonths(1)
                    Dim wn_dia As Integer = wd_datafinanceiro.Day
                    wn_dia = If(wn_dia <= 7, 7, If(wn_dia <= 15, 15, If(wn_dia <= 22, 22, 30)))
                    wd_base = New Date(wd_mes.Year, wd_mes.Month, Math.Min(wn_dia, Date.DaysInMonth(wd_mes.Year, wd_mes.Month)))
                End If

                Dim wn_codfinanceiro As Integer = CInt(comando_venda(cm, "select top 1 codigo from venda_financeiro where cod_tipo=@p0 and cod_origem=@p1 order by codigo desc", wn_codvendatipo, wn_chaveretaguarda))
                Dim wo_conta As Object = comando_venda(cm, "select cod_conta from cp_contacorrenteconcilia where cod_loja=@p0 and cod_vendapagto=@p1", wn_codigoloja, drForma("cod_vendapagto"))
                If wo_conta Is Nothing Then wo_conta = DBNull.Value

                ' Advance ("antecipar") turns the whole amount into one instalment.
                Dim wn_parcelas As Integer = If(drRegra("antecipar"), 1, CInt(drForma("qtde")))
                Dim wn_somadias As Integer = 0
                For j As Integer = 1 To wn_parcelas
                    Dim wd_venc As Date = If(drRegra("antecipar"), wd_base, wd_base.AddDays(drRegra("periodicidade") * (j - 1)))
                    If wd_venc.DayOfWeek = DayOfWeek.Saturday Then wd_venc = wd_venc.AddDays(2)
                    If wd_venc.DayOfWeek = DayOfWeek.Sunday Then wd_venc = wd_venc.AddDays(1)
                    comando_venda(cm, "insert into venda_parcelas (cod_tipooperacao,cod_venda,cod_operacao,cod_financeiro,cod_conta,nparcela,qtdparcelas,vencimento,valorbruto,taxa,valorliquido,NSU) values (1,@p0,null,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9)",
                                  wn_chaveretaguarda, wn_codfinanceiro, wo_conta, j, wn_parcelas, wd_venc, Math.Round(CDec(drForma("valor")) / wn_parcelas, 2), CDec(wn_taxa),
                                  Math.Round(CDec(drForma("valor")) * (1 - CDec(wn_taxa) / 100) / wn_parcelas, 2), drForma("NSU"))
                    wn_somadias += DateDiff(DateInterval.Day, wd_datafinanceiro, wd_venc)
                Next
                If wn_parcelas > 0 Then
                    comando_venda(cm, "update venda_financeiro set mediarecebimento=@p0 where codigo=@p1", Math.Round(CDec(wn_somadias) / wn_parcelas, 2), wn_codfinanceiro)
                End If
            Next

            If wl_existeformasemcomissao Then
                comando_venda(cm, "update venda_cabec set bccomissao=@p0 where codigo=@p1", CDec(wn_bccomissao), wn_chaveretaguarda)
            Else
                comando_venda(cm, "update venda_cabec set bccomissao=vlliquido where codigo=@p0", wn_chaveretaguarda)
            End If

            ' 54 - Financeiro: nova venda a vista e baixa a receber
            If comando_venda(cm, "select ativo from logs_tipo where codigo=54") = True Then
                comando_venda(cm, "insert into logs (cod_tipo,cod_origem,cod_loja,cod_usuario,data,hora,ndocumento,chave) values (54,5,@p0,@p1,@p2,@p3,@p4,@p5)",
                              wn_codigoloja, wn_codigousuario, wd_hoje, wc_hora, CStr(wn_chaveretaguarda), wn_chaveretaguarda)
            End If

            tr.Commit()
            fechar_cn(cn)
            dt.Rows(0)("vf") = True
        Catch ex As Exception
            Try
                tr.Rollback()
            Catch
            End Try
            fechar_cn(cn)
            dt.Rows(0)("mensagem") = ex.Message
        End Try
        Return dt
    End Function

    ' Runs one statement of corrigir_pagamento_venda with its values as @p0, @p1...
    Private Function comando_venda(cm As SqlCommand, wc_sql As String, ParamArray valores() As Object) As Object
        preparar_venda(cm, wc_sql, valores)
        Return cm.ExecuteScalar()
    End Function

    Private Function tabela_venda(cm As SqlCommand, wc_sql As String, ParamArray valores() As Object) As DataTable
        preparar_venda(cm, wc_sql, valores)
        Dim tb As New DataTable
        Dim da As New SqlDataAdapter(cm)
        da.Fill(tb)
        Return tb
    End Function

    Private Sub preparar_venda(cm As SqlCommand, wc_sql As String, valores() As Object)
        cm.CommandText = wc_sql
        cm.Parameters.Clear()
        For i As Integer = 0 To valores.Length - 1
            cm.Parameters.AddWithValue("p" & i, If(valores(i), DBNull.Value))
        Next
    End Sub

End Module
End Namespace
