Imports System.Data.SqlClient

Module TableAdapters
    Public Function carrega_cadastro_padrao(ByVal wc_nometabela As String, Optional ByVal wc_ordem1 As String = "", Optional ByVal wc_ordem2 As String = "") As DataTable

        Dim tbRetorno As New DataTable("retorno")

        'DA' para carga da informação'
        Dim dadosDA As SqlDataAdapter
        'comando para saber qual informação será carregada'
        Dim comando As New SqlCommand

        comando.Connection = cnLoja

        'Verificar se existe ordenação!
        Dim wc_ordem As String = ""
        If wc_ordem1 <> "" And wc_ordem2 <> "" Then
            wc_ordem = " order by " & wc_ordem1 & "," & wc_ordem2
        Else
            If wc_ordem1 <> "" Then
                wc_ordem = " order by " & wc_ordem1
            Else
                If wc_ordem2 <> "" Then
                    wc_ordem = " order by " & wc_ordem2
                End If
            End If
        End If

        comando.CommandText = "select * from " & wc_nometabela & wc_ordem


        Try
            'pegar o DA e carregar a tabela em si'
            dadosDA = New SqlDataAdapter(comando)
            dadosDA.Fill(tbRetorno)

        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try ' Retornar o value'


        Return tbRetorno

    End Function

    Public Function carrega_cadastro_padrao_int(ByVal wc_nometabela As String, ByVal wc_campo As String, ByVal wn_valor As Integer, Optional ByVal wc_ordem1 As String = "", Optional ByVal wc_ordem2 As String = "") As DataTable

        Dim tbRetorno As New DataTable("retorno")

        'DA' para carga da informação'
        Dim dadosDA As SqlDataAdapter
        'comando para saber qual informação será carregada'
        Dim comando As New SqlCommand

        comando.Connection = cnLoja

        'Verificar se existe ordenação!
        Dim wc_ordem As String = ""
        If wc_ordem1 <> "" And wc_ordem2 <> "" Then
            wc_ordem = " order by " & wc_ordem1 & "," & wc_ordem2
        Else
            If wc_ordem1 <> "" Then
                wc_ordem = " order by " & wc_ordem1
            Else
                If wc_ordem2 <> "" Then
                    wc_ordem = " order by " & wc_ordem2
                End If
            End If
        End If

        comando.CommandText = "select * from " & wc_nometabela & " where " & wc_campo & "=@pvalor" & wc_ordem


        comando.Parameters.Add("pvalor", SqlDbType.Int) ' informando o name'
        comando.Parameters("pvalor").Value = wn_valor ' Informando o value'

        Try
            'pegar o DA e carregar a tabela em si'
            dadosDA = New SqlDataAdapter(comando)
            dadosDA.Fill(tbRetorno)

        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try ' Retornar o value'


        Return tbRetorno

    End Function

    Public Function carrega_usuario_nivel(ByVal wn_codtipomaximo As Integer, ByVal wn_codloja As Integer) As DataTable

        Dim tbRetorno As New DataTable("retorno")

        'DA' para carga da informação'
        Dim dadosDA As SqlDataAdapter
        'comando para saber qual informação será carregada'
        Dim comando As New SqlCommand

        comando.Connection = cnLoja

        comando.CommandText = "SELECT * FROM usuario WHERE (ativo = 1) AND (ativoloja = 1) AND (cod_tipo <> 3) AND (cod_tipo <= @pcod_tipo) AND (cod_loja = @pcod_loja or cod_loja=0) ORDER BY descricao"

        comando.Parameters.Add("pcod_tipo", SqlDbType.Int)
        comando.Parameters.Add("pcod_loja", SqlDbType.Int)
        comando.Parameters("pcod_tipo").Value = wn_codtipomaximo
        comando.Parameters("pcod_loja").Value = wn_codloja

        Try
            'pegar o DA e carregar a tabela em si'
            dadosDA = New SqlDataAdapter(comando)
            dadosDA.Fill(tbRetorno)

        Catch ex As Exception
            tbRetorno.Columns.Clear()
        End Try ' Retornar o value'


        Return tbRetorno

    End Function

End Module
