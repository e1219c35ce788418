' Shows the receipt history of the order held in stPedido, fetched as a DataTable and bound to the
' grid through PedcomprarecebecabecBindingSource. Load fills the header labels, then calls
' carrega_dataset; if that returns False the form disposes itself. The detail link writes the
' selected row's invoice number and receipt code back into stPedido before opening the detail
' dialog, which works from that shared state.
Imports DevExpress.XtraNavBar
Namespace DalreNix
Public Class frmHistoricoRecebimento
    Private tb As DataTable
    Private Const CP_NOCLOSE_BUTTON = &H200

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adds the CS_NOCLOSE class style, which disables the window's close button, so the
            ' form is left through navSair.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmHistoricoRecebimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.Text = stPedido.fantasia
        LabelControl2.Text = stPedido.codigopedido

        If carrega_dataset() = False Then
            Me.Dispose()
        End If

    End Sub
    Public Function carrega_dataset() As Boolean
        ' Starts True and turns False only when the fetch throws, so False here means failure.
        Dim erro As Boolean = True
        Rotinas.exibir_aguardando()

        ' Access type "D" calls WebServiceLocal directly; any other value uses a SOAP client
        ' pointed at the address in wc_cnWeb.
        If wc_tipoacesso = "D" Then

            Try
                tb = WebServiceLocal.historico_recebimento_pedido_cabec(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo)
            Catch ex As Exception
                erro = False
            End Try

        Else

            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tb = ws.historico_recebimento_pedido_cabec(wn_wregcliente, frmPedidos.wn_lojarecebimento, stPedido.codigo)
                ws.Close()
            Catch ex As Exception
                ' Abort rather than Close, since the channel may be faulted after the exception.
                If ws IsNot Nothing Then ws.Abort()
                erro = False
            End Try

        End If

        Rotinas.fechar_aguardando()

        If erro = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A table with no columns counts as a failed fetch even though no exception was raised.
        If tb.Columns.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        PedcomprarecebecabecBindingSource.DataSource = tb
        Return True

    End Function

    Private Sub navDetalhes_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navDetalhes.LinkClicked
        If Rotinas.linha_valida(GridView1) = False Then Exit Sub

        With tb.Rows(Rotinas.wn_linhadev(GridView1))
            stPedido.codigonf = .Item("numeronf")
            stPedido.codigorecebimento = .Item("codigo")
        End With

        frmHistoricoRecebimentoDetalhe.ShowDialog()

    End Sub

    Private Sub navImprimir_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimir.LinkClicked
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Histórico de Recebimento. Pedido nº: " & stPedido.codigopedido, False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
