' Shows the item lines of one received order in a grid, and lets the user print labels from them
' or leave. On load, the label shows the order's invoice code, and carrega_dataset fills the
' shared table tb, either from the local web service or from a SOAP client. If loading fails, the
' form disposes itself. tb is then reused by the label-printing link.
Namespace DalreNix
Public Class frmHistoricoRecebimentoDetalhe

#Region "Propriedades"

    Dim tb As DataTable

    ''' <summary>
    ''' OR'ed into the window class style to remove the close button, so the user can only leave
    ''' through navSair.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Obtém os parâmetros padrões
            Dim myCp As CreateParams = MyBase.CreateParams
            ' inativa botão fechar
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

#End Region

    Private Sub frmHistoricoRecebimentoDetalhe_Load(sender As Object, e As EventArgs) Handles Me.Load

        LabelControl3.Text = VariaveisPublicas.stPedido.codigonf
        ' On failure the form is disposed inside Load, before it is ever shown.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

#Region "PROCEDIMENTOS"

    Public Function carrega_dataset() As Boolean

        Dim retorno As Boolean = True

        Rotinas.exibir_aguardando()

        ' Access type "D" reads from the local web service, and any other value calls the SOAP
        ' service at the address in wc_cnWeb.
        If VariaveisPublicas.wc_tipoacesso = "D" Then

            Try

                tb = WebServiceLocal.historico_recebimento_pedido_itens(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPedido.codigorecebimento)

            Catch ex As Exception

                retorno = False

            End Try

        Else

            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try


                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                tb = ws.historico_recebimento_pedido_itens(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stPedido.codigorecebimento)
                ws.Close()

            Catch ex As Exception

                ' A faulted WCF channel must be aborted rather than closed, or Close would throw
                ' again.
                If ws IsNot Nothing Then ws.Abort()
                retorno = False

            End Try

        End If

        Rotinas.fechar_aguardando()

        If retorno = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A table with no columns counts as a failed read and gets the same message.
        If tb.Columns.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        GridControl1.DataSource = tb

        Return True

    End Function

#End Region

#Region "MENU LATERAL"

    Private Sub navImprimirEtiquetas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirEtiquetas.LinkClicked
        ' Passes the grid's whole table, including rows the user has not selected, with "recebido"
        ' and "cod_produto" as column names.
        Impressao.concetrador_rotinas_etiqueta(tb, "recebido", "cod_produto", "P", False, "", "")
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

#End Region

End Class
End Namespace
