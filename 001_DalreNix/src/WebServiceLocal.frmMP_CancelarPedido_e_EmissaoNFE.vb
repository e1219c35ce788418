' Two routines take a registry number, build the connection string for it, and hand their results
' back as ADO.NET objects rather than raising errors. Order cancellation reads the order's status,
' and only when it is 0 changes it to 20 and logs the change, all inside one transaction. The
' invoice-emission loader fills a DataSet with the store's invoice settings, the full CFOP and
' state lists, and empty order, item and reference tables. Any database failure in either routine
' becomes a message row or an empty DataSet.
Imports DalreNix.Forms
Imports System.Data.SqlTypes
Imports System.Drawing.Imaging
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Namespace DalreNix
Partial Module WebServiceLocal

    ''' <summary>
    ''' Returns a one-table result whose row 0 holds the outcome: vf True with an empty message on
    ''' success, or vf False with a reason. For example, an order at status 0 ends at status 20 with
    ''' one history row from 0 to 20, while an order at status 5 is left untouched.
    ''' </summary>
    Function frmMP_CancelarPedido(ByVal wn_registro As Integer, ByVal wn_codpedido As Integer, ByVal wn_codusuario As Integer) As DataTable
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim retorno As New DataTable("retorno")
        retorno.Columns.Add("mensagem", GetType(String))
        retorno.Columns.Add("vf", GetType(Boolean))

        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = True

        ' Every outcome below writes only row 0.
        retorno.Rows.Add()
        retorno.Rows(0)("mensagem") = ""
        retorno.Rows(0)("vf") = False

        Dim cmw1 As New SqlClient.SqlCommand
        cmw1.Connection = cn
        cmw1.CommandText = "select cod_status from mp_pedido where codigo=@pcodigo"
        cmw1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmw1.Parameters("pcodigo").Value = wn_codpedido

        Dim cmw2 As New SqlClient.SqlCommand
        cmw2.Connection = cn
        cmw2.CommandText = "update mp_pedido set cod_status=20 where codigo=@pcodigo"
        cmw2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmw2.Parameters("pcodigo").Value = wn_codpedido

        Dim cmw3 As New SqlClient.SqlCommand
        cmw3.Connection = cn
        cmw3.CommandText = "insert into mp_statuspedidohistorico (cod_pedido,cod_usuario,cod_statusde,cod_statuspara,dtmovimento,obs) values " &
            "(@pcod_pedido,@pcod_usuario,@pcod_statusde,@pcod_statuspara,@pdtmovimento,@pobs)"
        cmw3.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmw3.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmw3.Parameters.Add("pcod_statusde", SqlDbType.Int)
        cmw3.Parameters.Add("pcod_statuspara", SqlDbType.Int)
        cmw3.Parameters.Add("pdtmovimento", SqlDbType.Date)
        cmw3.Parameters.Add("pobs", SqlDbType.VarChar)

        cmw3.Parameters("pcod_pedido").Value = wn_codpedido
        cmw3.Parameters("pcod_usuario").Value = wn_codusuario
        ' The old status can be fixed at 0 because the insert only runs after the read has
        ' confirmed the status is 0.
        cmw3.Parameters("pcod_statusde").Value = 0
        cmw3.Parameters("pcod_statuspara").Value = 20
        ' The parameter is typed Date, so only the day is stored, not the time.
        cmw3.Parameters("pdtmovimento").Value = Today
        cmw3.Parameters("pobs").Value = "PEDIDO RECEBA EM CASA CANCELADO NA LOJA"

        'abre cn
        Dim tr As SqlClient.SqlTransaction
        Dim rt As Integer

        ' If the connection or transaction cannot be opened, the method returns at once, and none
        ' of the three commands has run.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmw1.Transaction = tr
            cmw2.Transaction = tr
            cmw3.Transaction = tr
        Catch ex As Exception
            Call fechar_cn(cn)

            retorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            retorno.Rows(0)("vf") = False
            Return retorno
        End Try

        Try
            ' A missing order reads as -1 and is refused like any status other than 0.
            rt = If(cmw1.ExecuteScalar, -1)
            ' The refusal path commits a transaction that holds only the read, so the database is
            ' left unchanged.
            If rt <> 0 Then
                tr.Commit()
                Call fechar_cn(cn)

                retorno.Rows(0)("mensagem") = "Status atual do pedido RECEBA EM CASA não permite cancelamento."
                retorno.Rows(0)("vf") = False
            Else
                ' The status update and the history insert share the transaction, so a failure in
                ' the insert also undoes the update when the rollback below runs.
                cmw2.ExecuteNonQuery()
                cmw3.ExecuteNonQuery()
                tr.Commit()
                Call fechar_cn(cn)

                retorno.Rows(0)("mensagem") = ""
                retorno.Rows(0)("vf") = True

            End If
        Catch ex As Exception
            ' The rollback is guarded separately, because it can itself fail if the connection has
            ' dropped. In that case a generic connection message replaces the exception text.
            Try
                tr.Rollback()
                Call fechar_cn(cn)

                retorno.Rows(0)("mensagem") = ex.Message
                retorno.Rows(0)("vf") = False
            Catch exc As Exception
                Call fechar_cn(cn)
                retorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                retorno.Rows(0)("vf") = False
            End Try

        End Try
        Return retorno
    End Function

    ''' <summary>
    ''' Returns a DataSet whose tables are looked up by the names created here. The caller gets
    ''' either every table filled or, after any failure, a DataSet with no tables.
    ''' </summary>
    Function frmCarregarEmissaoNFE(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer) As DataSet
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim ds As New DataSet
        Call criar_tabela("loja", ds, True)
        Call criar_tabela("nfe_cfop", ds, True)
        Call criar_tabela("nfe_cabec", ds, True)
        Call criar_tabela("nfe_itens", ds, True)
        Call criar_tabela("nfe_estados", ds, True)
        Call criar_tabela("nfe_ref", ds, True)

        Dim da As SqlClient.SqlDataAdapter
        Dim cmw1 As New SqlClient.SqlCommand
        cmw1.Connection = cn
        cmw1.CommandText = "Select fantasia,serie,ultimanota,cod_regime,estado,razaonfe," &
            "homologacao from loja where codigo=@pcodigo"
        cmw1.Parameters.Add("pcodigo", SqlDbType.Int)
        cmw1.Parameters("pcodigo").Value = wn_codigoloja

        Dim cmw2 As New SqlClient.SqlCommand
        cmw2.Connection = cn
        cmw2.CommandText = "Select * from nfe_cfop"

        Dim cmw3 As New SqlClient.SqlCommand
        cmw3.Connection = cn
        ' Filtering on code 0 loads the column layout, and normally no rows, so the caller gets
        ' empty invoice tables ready for new rows.
        cmw3.CommandText = "Select * from nfe_cabec where codigo=0"

        Dim cmw4 As New SqlClient.SqlCommand
        cmw4.Connection = cn
        cmw4.CommandText = "Select * from nfe_itens where cod_cabec=0"

        Dim cmw5 As New SqlClient.SqlCommand
        cmw5.Connection = cn
        cmw5.CommandText = "Select * from nfe_estados"

        Dim cmw6 As New SqlClient.SqlCommand
        cmw6.Connection = cn
        cmw6.CommandText = "Select * from nfe_ref where cod_cabec=0"


        Try
            ' Fill opens the closed connection for each query and closes it again, so the
            ' connection is never opened by hand here.
            da = New SqlClient.SqlDataAdapter(cmw1)
            da.Fill(ds.Tables("loja"))

            da = New SqlClient.SqlDataAdapter(cmw2)
            da.Fill(ds.Tables("nfe_cfop"))

            da = New SqlClient.SqlDataAdapter(cmw3)
            da.Fill(ds.Tables("nfe_cabec"))

            da = New SqlClient.SqlDataAdapter(cmw4)
            da.Fill(ds.Tables("nfe_itens"))

            da = New SqlClient.SqlDataAdapter(cmw5)
            da.Fill(ds.Tables("nfe_estados"))

            da = New SqlClient.SqlDataAdapter(cmw6)
            da.Fill(ds.Tables("nfe_ref"))


        Catch ex As Exception
            ' Clearing the tables keeps a half-filled DataSet from being returned.
            ds.Tables.Clear()
        End Try

        Return ds
    End Function

End Module
End Namespace
