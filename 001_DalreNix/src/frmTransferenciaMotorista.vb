Namespace DalreNix
Public Class frmTransferenciaMotorista

    ' Picks the driver who delivered an incoming transfer; the caller reads stMotorista.
    Private Sub frmTransferenciaMotorista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tbMotoristas As New DataTable
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbMotoristas = WebServiceLocal.carregar_motoristas_servidor(wn_wregcliente)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbMotoristas = ws.carregar_motoristas_servidor(wn_wregcliente)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbMotoristas) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
            Exit Sub
        End If
        If tbMotoristas.Rows.Count = 0 Then
            mensagem("Atenção!", "Não existem motoristas cadastrados.")
            Me.Dispose()
            Exit Sub
        End If
        MotoristaBindingSource.DataSource = tbMotoristas
        LookUpEdit1.EditValue = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If LookUpEdit1.EditValue Is Nothing OrElse IsDBNull(LookUpEdit1.EditValue) Then
            mensagem("Atenção!", "Informe o motorista.")
            Exit Sub
        End If
        stMotorista.codigo = CInt(LookUpEdit1.EditValue)
        stMotorista.confirma = True
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
