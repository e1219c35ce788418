' Loads the product lines of the NF-e record held in the first row of frmReceberConciliado's local
' dataset, either by a direct call or through the SOAP service, depending on the access type. The
' lines are shown in a grid, and a nav link toggles row wrapping. If the load fails, the form
' disposes itself.
Namespace DalreNix
Public Class frmRepositorioNFE_Detalhes

    Dim tbProdutos As New DataTable
    ''' <summary>
    ''' Holds the wrapping value the next toggle applies; load sets it True, so rows start wrapped.
    ''' </summary>
    Dim wl_quebra As Boolean

    Private Sub frmRepositorioNFE_Detalhes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_quebra = True
        If carregar_dataset() = False Then Dispose() : Exit Sub

        quebrar_linhas()

    End Sub

    Function carregar_dataset() As Boolean
        ' This read sits outside the Try, so an empty header table raises out of Load instead of
        ' going through erro_comum.
        Dim wn_cod As Integer = frmReceberConciliado.dsLocal.Tables("repositorio_nfe").Rows(0).Item("codigo")
        tbProdutos.Rows.Clear()

        Try
            exibir_aguardando()

            ' "D" uses the direct call; any other value calls the service at wc_cnWeb.
            If wc_tipoacesso = "D" Then
                tbProdutos = web_carrega_cadastro_padrao_int(wn_wregcliente, "repositorio_nfe_prod", "codigo", "cod_cabec", wn_cod)
            Else
                Dim cli As New webLordaNor.ServiceNVSoapClient()
                cli.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                Try
                    tbProdutos = cli.web_carrega_cadastro_padrao_int(wn_wregcliente, "repositorio_nfe_prod", "codigo", "cod_cabec", wn_cod)
                    cli.Close()
                Catch
                    ' Abort discards the faulted client, and the rethrow lets the outer Catch
                    ' report the message.
                    cli.Abort()
                    Throw
                End Try
            End If

            fechar_aguardando()

            ' An empty result is treated as a load failure.
            If tb_Vazia(tbProdutos) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            RepositorionfeprodBindingSource.DataSource = tbProdutos
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navLinha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLinha.LinkClicked
        quebrar_linhas()
    End Sub

    Function quebrar_linhas() As Boolean
        GridView1.OptionsView.RowAutoHeight = wl_quebra
        GridView1.RowHeight = 24
        GridView1.RefreshData()
        ' Flipping after applying makes clicks alternate: True on load, then False, then True.
        wl_quebra = Not wl_quebra

        Return True
    End Function

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub

End Class
End Namespace
