' Shows a form for choosing the store that goods will be transferred to from the current store
' (stLoja). On load it gets the list of eligible stores, either directly or through a SOAP web
' service. It binds that list to the lookup and closes itself if the list can't be read or is
' empty. Confirming copies the origin, the destination and their descriptions into
' stOrigemDestino.
Namespace DalreNix
Public Class frmTransferenciaOrigemDestino

    Private Const CP_NOCLOSE_BUTTON = 512

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get

            'Define o botão fechar do menu de sistema como desativado.
            'OBS.: Essa região de comentário também desabilita o ALT+F4
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp

        End Get
    End Property

    Private Sub frmTransferenciaOrigemDestino_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wr_lojas As DataTable = New DataTable
        Dim lTabelaOK As Boolean = True
        Dim lConexaoOK As Boolean = True
        exibir_aguardando()

        ' Any access type other than "D" uses the web service at the address in wc_cnWeb. Both
        ' paths pass the same client and store arguments.
        If wc_tipoacesso = "D" Then
            Try
                wr_lojas = carregar_lojas_transferencia(wn_wregcliente, stLoja.codigo)
            Catch ex As Exception
                lConexaoOK = False
            End Try
        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wr_lojas = ws.carregar_lojas_transferencia(wn_wregcliente, stLoja.codigo)
                ws.Close()
            Catch ex As Exception
                lConexaoOK = False
                ' Abort is used instead of Close because closing a faulted WCF channel can throw
                ' again.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If

        fechar_aguardando()

        If lConexaoOK = False Then
            lTabelaOK = False
        End If

        ' When the call failed, wr_lojas is still the empty table created above, with no columns,
        ' so this check also catches that case.
        If wr_lojas.Columns.Count = 0 Then
            lTabelaOK = False
        End If

        If lTabelaOK Then
            If wr_lojas.Rows.Count = 0 Then
                mensagem("Atenção!", "Não existem lojas disponíveis para transferência.")
                Me.Dispose()
            Else
                LojaBindingSource.DataSource = wr_lojas
                ' Preselects the first store's codigo so EditValue is never empty on confirm, even
                ' though that row may be the origin store itself.
                LookUpEdit2.EditValue = wr_lojas.Rows(0).Item("codigo")
            End If
        Else
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' If the origin is 5 and the user selects 5, the form stays open so the user can choose
        ' again.
        If stLoja.codigo = LookUpEdit2.EditValue Then
            mensagem("Atenção!", "Loja de origem e destino não pode ser a mesma.")
            Exit Sub
        End If

        ' confirma is set only here, so cancelling or a load failure closes the form without
        ' writing to stOrigemDestino.
        stOrigemDestino.confirma = True
        stOrigemDestino.origem = stLoja.codigo
        stOrigemDestino.destino = CInt(LookUpEdit2.EditValue)
        stOrigemDestino.origem_descr = stLoja.descricao
        stOrigemDestino.destino_descr = LookUpEdit2.Text
        Me.Dispose()
    End Sub

End Class
End Namespace
