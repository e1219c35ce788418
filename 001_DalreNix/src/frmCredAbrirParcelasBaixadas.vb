' Reverses the payment of crediário installments settled by one sale. On load it reads that sale's
' settlement rows from the local database and sends them to a server method, which returns the
' installments and the client. The call is in-process when the access type is "D" and goes through
' the SOAP client otherwise. If either load step fails, the form disposes itself. Confirming sends
' the installment codes and the distinct contract codes to the reversal method, using the dataset
' filled at load.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmCredAbrirParcelasBaixadas

    ''' <summary>
    ''' Filled by carregar_tabelas_locais and passed unchanged to the server as the list of
    ''' settlements to look up.
    ''' </summary>
    Dim tbVendaBaixaCrediario As DataTable = New DataTable("baixa")
    Dim dsTabelas As DataSet = New DataSet

    ''' <summary>
    ''' The server load needs the local settlement rows, so carregar_dataset runs only after
    ''' carregar_tabelas_locais succeeds.
    ''' </summary>
    Private Sub frmCredAbrirParcelasBaixadas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
        Else
            If Not carregar_dataset() Then
                Me.Dispose()
            End If
        End If

    End Sub

    Function carregar_tabelas_locais()

        ' Clearing rows before Fill keeps a repeated load from appending the same settlements
        ' twice.
        tbVendaBaixaCrediario.Rows.Clear()
        Dim daGrid As New SqlDataAdapter 'OBJETO PARA TRANFERENCIA DOS DADOS PARA OS GRIDS
        Dim cm As New SqlClient.SqlCommand 'OBJETO PARA INSTRUÇAO NO BANCO DE DADOS
        cm.Connection = cnLoja
        cm.CommandText = "select * from venda_baixacrediario where cod_venda=@pcod_venda"
        cm.Parameters.Add("pcod_venda", SqlDbType.Int)
        ' The sale code is read from stVale.codigohistorico, so the caller must set it before
        ' opening the form.
        cm.Parameters("pcod_venda").Value = stVale.codigohistorico

        Try
            daGrid = New SqlDataAdapter(cm)
            daGrid.Fill(tbVendaBaixaCrediario)

            carregar_tabelas_locais = True
        Catch
            ' The database error is shown, and the False result makes the Load handler dispose the
            ' form.
            Call erro_comum(Err.Description)
            carregar_tabelas_locais = False

        End Try


    End Function

    Function carregar_dataset() As Boolean
        dsTabelas.Tables.Clear()

        Try

            Call exibir_aguardando()

            ' "D" selects the in-process WebServiceLocal call; any other value uses the SOAP
            ' client aimed at wc_cnWeb.
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredCarregaParcelasBaixadas(wn_wregcliente, tbVendaBaixaCrediario)
            Else
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsTabelas = ws.frmCredCarregaParcelasBaixadas(wn_wregcliente, tbVendaBaixaCrediario)
                    ws.Close()
                Catch
                    ' The channel is aborted after a failed call, and the rethrow lets the outer
                    ' Catch close the wait screen and show the message.
                    ws.Abort()
                    Throw
                End Try

            End If


            Call fechar_aguardando()


            ' The tables count is checked before any table is indexed by name.
            If dsTabelas.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If


            If dsTabelas.Tables("cred_parcelabaixada").Rows.Count = 0 Then
                Call erro_comum("Não formam encontradas parcelas para estorno.")
                Return False
            End If


            ParcelasabertoBindingSource.DataSource = dsTabelas.Tables("cred_parcelabaixada")
            ' The client name is taken from the first row of the "clientes" table.
            lblCliente.Text = dsTabelas.Tables("clientes").Rows(0).Item("nome")

            ' The wording follows the row count: one row gives the singular sentence, two or more
            ' give the plural.
            If dsTabelas.Tables("cred_parcelabaixada").Rows.Count > 1 Then
                lblAtencao.Text = "As parcelas de crediário abaixo terão o pagamento estornado."
            Else
                lblAtencao.Text = "A parcela de crediário abaixo terá o pagamento estornado."
            End If

            Return True


        Catch ex As Exception
            Call fechar_aguardando()
            erro_comum(ex.Message)

            Return False
        End Try

    End Function


    Private Sub navConfirma_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConfirma.LinkClicked
        If Not confirma("Cancelar", "Confirma cancelamento da operação ?") Then
            Exit Sub
        End If


        Dim vf As Boolean = True
        Dim dtRetorno As New DataTable
        Dim dtParcela As DataTable = New DataTable("parcela")
        dtParcela.Columns.Add("codigo", GetType(Integer))

        Dim dtContrato As DataTable = New DataTable("contrato")
        dtContrato.Columns.Add("codigo", GetType(Integer))

        ' Each installment adds its code to dtParcela, but its contract code is added only the
        ' first time it appears. For example, installments on contracts 7, 7 and 9 give contract
        ' rows 7 and 9.
        For I As Integer = 0 To dsTabelas.Tables("cred_parcelabaixada").Rows.Count - 1
            Dim drParcela = dsTabelas.Tables("cred_parcelabaixada").Rows.Item(I)

            dtParcela.Rows.Add()
            dtParcela.Rows(dtParcela.Rows.Count - 1).Item(0) = drParcela("codigo_parcela")


            Dim existe As Boolean = False
            For Jk As Integer = 0 To dtContrato.Rows.Count - 1
                If drParcela("codigo_contrato") = dtContrato.Rows(Jk).Item(0) Then
                    existe = True
                    Exit For
                End If
            Next
            If Not existe Then
                dtContrato.Rows.Add()
                dtContrato.Rows(dtContrato.Rows.Count - 1).Item(0) = drParcela("codigo_contrato")
            End If
            drParcela = Nothing
        Next

        If wc_tipoacesso = "D" Then

            Try
                Call exibir_aguardando()
                dtRetorno = WebServiceLocal.frmCredEstornarParcelasBaixadas(wn_wregcliente, dtParcela, dtContrato)
            Catch
                ' Any exception only sets vf to False and is later reported as a connection
                ' failure; Finally closes the wait screen on both paths.
                vf = False
            Finally
                Call fechar_aguardando()

            End Try
        Else

            Try
                Call exibir_aguardando()
                Dim ws As New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dtRetorno = ws.frmCredEstornarParcelasBaixadas(wn_wregcliente, dtParcela, dtContrato)
                ws.Close()
            Catch
                vf = False
            Finally
                Call fechar_aguardando()

            End Try
        End If

        If vf = False Then
            Call mensagem("Atenção!", "Não foi possível conectar Servidor.")
            dtParcela.Columns.Clear()
            Exit Sub
        Else
            ' The server reports a business failure in the first row's "vf" and "mensagem"
            ' columns, and the form stays open.
            If dtRetorno.Rows(0).Item("vf") = False Then
                Call erro_comum(dtRetorno.Rows(0).Item("mensagem"))
                dtParcela.Columns.Clear()
                Exit Sub

            End If

            ' stVale.confirma tells the caller that the reversal succeeded before the form closes.
            stVale.confirma = True

            Me.Dispose()

        End If

    End Sub

    Private Sub navCancela_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancela.LinkClicked
        ' Closing here leaves stVale.confirma untouched.
        Me.Dispose()
    End Sub
End Class
End Namespace
