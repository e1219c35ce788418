' Upgrades the database schema one version at a time, starting from the version stored in the
' database. atualizacao_do_sistema chains the per-version steps. Each step opens cnLoja, writes
' the target version and runs its ALTER/UPDATE statements in one transaction, then commits and
' closes the connection. Any failure returns False, which stops the chain.
Namespace DalreNix
Module Atualizacao_Versao
    Public Function atualizacao_do_sistema(wc_versaoexe As String, wc_versaodb As String) As Boolean
        ' Example: a database at "9.10" runs the 9.10→9.20 step and then the 9.20→9.40 step in the
        ' same call. A database at "9.20" runs only the second step. Any other value returns True
        ' with no changes.
        If wc_versaodb = "9.10" Then
            If atualiza_versao_910_920("9.20") = False Then
                Return False
            End If
            ' Reassigning the local value lets the upgrades cascade; without it a 9.10 database
            ' would stop at 9.20.
            wc_versaodb = "9.20"
        End If

        If wc_versaodb = "9.20" Then
            If atualiza_versao_920_940("9.40") = False Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Appends one row naming a table and column to the caller's DataTable, which must already have
    ''' the columns nometabela and nomecoluna. The function always returns True.
    ''' </summary>
    Public Function Inserir_coluna(ByRef tb As DataTable, wc_tabela As String, wc_coluna As String) As Boolean
        tb.Rows.Add()
        With tb.Rows(tb.Rows.Count - 1)
            .Item("nometabela") = wc_tabela
            .Item("nomecoluna") = wc_coluna
        End With
        Return True
    End Function

    Public Function atualiza_versao_910_920(wc_versaotroca As String) As Boolean
        Dim cmdGravarversao As New SqlClient.SqlCommand

        With cmdGravarversao
            .Connection = cnLoja
            .CommandText = "update parametros set versao=@pversao,versao_servidor=@pversao"
            .Parameters.Add("pversao", SqlDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With

        Dim cmdInserir_coluna As New SqlClient.SqlCommand

        With cmdInserir_coluna
            .Connection = cnLoja
        End With

        Dim txSQL As SqlClient.SqlTransaction

        ' Opening the connection and starting the transaction sit in a separate Try. A failure
        ' there closes the connection and returns False before any statement runs or any rollback
        ' is attempted.
        Try
            abrir_cnSQL(cnLoja)
            txSQL = cnLoja.BeginTransaction
            cmdGravarversao.Transaction = txSQL
            cmdInserir_coluna.Transaction = txSQL
        Catch ex As Exception
            fechar_cn(cnLoja)
            Return False
        End Try

        Try

            ' The version write runs inside the same transaction as the schema changes. If a later
            ' statement fails, the rollback also restores the old version number, so the step runs
            ' again next time.
            cmdGravarversao.ExecuteNonQuery()

            ' One command is reused by changing CommandText, which keeps every statement in txSQL.
            cmdInserir_coluna.CommandText = "alter table parametros add fase_reforma_tributaria int default 0"
            cmdInserir_coluna.ExecuteNonQuery()

            ' Existing rows are filled explicitly, because adding a nullable column with a DEFAULT
            ' leaves the rows already in the table NULL in SQL Server.
            cmdInserir_coluna.CommandText = "update parametros set fase_reforma_tributaria=0"
            cmdInserir_coluna.ExecuteNonQuery()

            cmdInserir_coluna.CommandText = "alter table nfce_canceladainutilizada add xmlsatcancela varchar(max) default ''"
            cmdInserir_coluna.ExecuteNonQuery()

            cmdInserir_coluna.CommandText = "update nfce_canceladainutilizada set xmlsatcancela=''"
            cmdInserir_coluna.ExecuteNonQuery()

            txSQL.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            txSQL.Rollback()
            fechar_cn(cnLoja)
            Return False
        End Try
    End Function

    Public Function atualiza_versao_920_940(wc_versaotroca As String) As Boolean
        Dim cmdGravarversao As New SqlClient.SqlCommand

        With cmdGravarversao
            .Connection = cnLoja
            .CommandText = "update parametros set versao=@pversao,versao_servidor=@pversao"
            .Parameters.Add("pversao", SqlDbType.VarChar)
            .Parameters("pversao").Value = wc_versaotroca
        End With

        Dim cmdInserir_coluna As New SqlClient.SqlCommand

        With cmdInserir_coluna
            .Connection = cnLoja
        End With

        Dim txSQL As SqlClient.SqlTransaction

        Try
            abrir_cnSQL(cnLoja)
            txSQL = cnLoja.BeginTransaction
            cmdGravarversao.Transaction = txSQL
            cmdInserir_coluna.Transaction = txSQL
        Catch ex As Exception
            fechar_cn(cnLoja)
            Return False
        End Try

        Try

            cmdGravarversao.ExecuteNonQuery()

            cmdInserir_coluna.CommandText = "alter table unidade add fracionado bit default 0"
            cmdInserir_coluna.ExecuteNonQuery()

            cmdInserir_coluna.CommandText = "update unidade set fracionado = 0"
            cmdInserir_coluna.ExecuteNonQuery()

            ' prefixo is added without a default. The named constraint then supplies '' for future
            ' inserts, and the UPDATE fills the rows already present.
            cmdInserir_coluna.CommandText = "alter table pedido_item add prefixo varchar(12)"
            cmdInserir_coluna.ExecuteNonQuery()

            cmdInserir_coluna.CommandText = "ALTER TABLE pedido_item ADD CONSTRAINT DF_pedido_item_prefixo DEFAULT ('') FOR prefixo"
            cmdInserir_coluna.ExecuteNonQuery()

            cmdInserir_coluna.CommandText = "update pedido_item set prefixo=''"
            cmdInserir_coluna.ExecuteNonQuery()

            txSQL.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            txSQL.Rollback()
            fechar_cn(cnLoja)
            Return False
        End Try
    End Function

End Module
End Namespace
