' Loads a customer's purchases, either through a direct lookup or through a SOAP web service
' depending on the access mode, and binds them to the form's list when Advance is clicked.
Namespace DalreNix
Public Class frmBuscaComprasCliente
    Dim tbCompras As New DataTable

    Private Sub frmBuscaComprasCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Default row limit, passed to both lookups as the top count.
        optTop.EditValue = 10
    End Sub
    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click
        buscar_compras()
    End Sub
    Function buscar_compras()
        ' Clearing first keeps rows from an earlier search out of this result.
        tbCompras.Rows.Clear()

        exibir_aguardando()

        If wc_tipoacesso = "D" Then
            Try
                tbCompras = buscar_compras_cliente(wn_wregcliente, stBuscaCliente.codcliente, optTop.EditValue)
            Catch ex As Exception
                ' On any error the columns are cleared too, leaving an emptied table for the check
                ' below.
                tbCompras.Columns.Clear()
            End Try
        Else
            Dim wsServer As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                wsServer = New webLordaNor.ServiceNVSoapClient

                ' Points the client at the address in wc_cnWeb instead of its configured one.
                wsServer.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbCompras = wsServer.buscar_compras_cliente(wn_wregcliente, stBuscaCliente.codcliente, optTop.EditValue)
            Catch ex As Exception
                tbCompras.Columns.Clear()
            Finally
                ' Runs whether the call succeeded or failed.
                If wsServer IsNot Nothing Then wsServer.Abort()
            End Try
        End If
        fechar_aguardando()

        ' On failure the binding source is left unchanged.
        If tb_Vazia(tbCompras) = True Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        BuscacomprasBindingSource.DataSource = tbCompras

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
