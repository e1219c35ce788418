' Empties a fixed list of local tables in a single transaction on the shared transmission
' connection, and asks a remote service whether today's local date matches the server's.
' apagar_tabelas_locais opens the connection, begins the transaction, runs every delete, then
' commits or rolls back and closes. validar_data_servidor shows a waiting indicator, sends the
' date through one of two service clients chosen by wc_tipoacesso, and returns a vbRmtValidarData
' code.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.ComponentModel

Namespace DalreNix
Partial Module RotinasComunicacao

    ''' <summary>
    ''' Returns True only when every delete commits. It returns False if the connection or
    ''' transaction cannot start, or if any delete throws. The connection is closed on each of these
    ''' paths.
    ''' </summary>
    Function apagar_tabelas_locais() As Boolean
        Dim retorno_funcao As Boolean = True

        Dim cm As New SqlCommand
        cm.Connection = VariaveisPublicas.cnTransmissao
        ' The timeout is 1200 seconds, shared by every delete below.
        cm.CommandTimeout = 1200

        Dim sTr As SqlTransaction
        Try
            ' Opening the connection and starting the transaction have their own Try, so a failure
            ' here returns before any delete runs and is reported as PARTE 1.
            abrir_cnSQL(VariaveisPublicas.cnTransmissao)
            sTr = VariaveisPublicas.cnTransmissao.BeginTransaction
            cm.Transaction = sTr
        Catch ex As Exception
            fechar_cn(VariaveisPublicas.cnTransmissao)
            gravar_log(Err.Description)
            erro_comunica_velmerex("Function apagar_tabelas_locais PARTE 1 - " & Err.Description)
            Return False
        End Try


        ' All deletes share one transaction, so the first exception skips the remaining deletes
        ' and the rollback restores the tables already emptied.
        Try
            cm.CommandText = "delete from marca"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from grupo"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from genero"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from categoria"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from subcategoria"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from colecao"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from cor"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from tamanho"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from unidade"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from modelo"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from modelo_cor"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from produto"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from vendedor"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from venda_pagto"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from venda_movimento"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from pr_combocabec"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from pr_combolista"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from pr_combomodelos"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from pr_cabec"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from pr_itens"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from pr_modelos"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from pr_cabecbrinde"
            cm.ExecuteNonQuery()
            cm.CommandText = "delete from pr_modelosbrinde"
            cm.ExecuteNonQuery()

            cm.CommandText = "delete from modelo_cor_fotos"
            cm.ExecuteNonQuery()

            ' The commit runs before the connection is closed; closing first would lose the
            ' uncommitted deletes.
            sTr.Commit()
            fechar_cn(VariaveisPublicas.cnTransmissao)
            retorno_funcao = True
        Catch ex As Exception
            sTr.Rollback()
            fechar_cn(VariaveisPublicas.cnTransmissao)
            gravar_log(Err.Description)
            retorno_funcao = False
            erro_comunica_velmerex("Function apagar_tabelas_locais PARTE 2 - " & Err.Description)
        End Try
        Return retorno_funcao
    End Function

    ''' <summary>
    ''' Returns whatever the web service answers, or vbRmtValidarData.iOffline when the call throws.
    ''' </summary>
    Function validar_data_servidor() As Integer
        ' Each branch below overwrites this starting value with either the service's answer or
        ' iOffline.
        Dim retorno_funcao As Integer = vbRmtValidarData.iErro

        ' The date comes from the local clock and is sent as separate day, month and year
        ' integers.
        Dim dia As Integer = Today.Day
        Dim mes As Integer = Today.Month
        Dim ano As Integer = Today.Year

        exibir_aguardando()

        ' "D" routes the call to WebServiceLocal; any other value builds a SOAP client pointed at
        ' wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                retorno_funcao = WebServiceLocal.data_igual_servidor(wn_wregcliente, dia, mes, ano)
            Catch ex As Exception
                retorno_funcao = vbRmtValidarData.iOffline
            End Try
        Else
            Dim WSN As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                WSN = New webLordaNor.ServiceNVSoapClient
                ' The endpoint is replaced at runtime, so the address in the client's
                ' configuration is not used.
                WSN.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                retorno_funcao = WSN.data_igual_servidor(wn_wregcliente, dia, mes, ano)
            Catch ex As Exception
                retorno_funcao = vbRmtValidarData.iOffline
            Finally
                ' Abort runs whether or not the call succeeded and releases the client's channel
                ' without the exception Close can raise on a faulted channel.
                If WSN IsNot Nothing Then WSN.Abort()
            End Try
        End If
        ' Both branches catch their own exceptions, so the waiting indicator is always closed
        ' here.
        fechar_aguardando()

        Return retorno_funcao
    End Function

    ' The answers of validar_data_servidor.
    Public Enum vbRmtValidarData
        ''' <summary>
        ''' The service's integer answer is returned unchanged, so these members only match it if
        ''' the service uses the same numbers.
        ''' </summary>
        iDivergente = 0
        iValido = 1
        iErro = 2
        iOffline = 3
    End Enum

End Module
End Namespace
