Namespace DalreNix
Public Class frmTitulos

    Dim tbTitulos As New DataTable

    ' Shows the payable instalments (cp_titulo) of the note chosen in frmNotasLancadas (stPagar).
    Private Sub frmTitulos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblFornecedor.Text = stPagar.fornecedor_fantasia
        lblNota.Text = "Nota Fiscal: " & IIf(stPagar.numeronf = 0, "-", stPagar.numeronf) & "     Valor: " & Format(stPagar.valornf, "n2")

        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbTitulos = WebServiceLocal.dsPagar_Titulos(wn_wregcliente, stPagar.codnota)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbTitulos = ws.dsPagar_Titulos(wn_wregcliente, stPagar.codnota)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If wl_ok = False OrElse tb_Vazia(tbTitulos) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
            Exit Sub
        End If
        If tbTitulos.Rows.Count = 0 Then
            mensagem("Atenção!", "Nota sem parcelas lançadas.")
        End If
        GridControl1.DataSource = tbTitulos
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
