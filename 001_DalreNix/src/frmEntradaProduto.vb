Namespace DalreNix
Public Class frmEntradaProduto

    ' The product was chosen by frmSolicitaCodigoProduto (colour and size), which filled stModelo.
    Private Sub frmEntradaProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblModelo.Text = Trim(stModelo.descr_marca) & " - " & Trim(stModelo.descr_modelo)
        lblProduto.Text = "Cor: " & Trim(stModelo.descr_cor) & "     Tamanho: " & Trim(stModelo.descr_tamanho)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If confirma("Entrada de Produto", "Confirma a entrada de 1 unidade do produto no estoque ?") = False Then Exit Sub

        ' The server routine records a one-model count (inventario) that adds one unit to the
        ' stock of the store (or of stLoja.LojaMovEstoque when set).
        Dim tbDiferencas As New DataTable("diferencas")
        tbDiferencas.Columns.Add("cod_produto", GetType(Integer))
        tbDiferencas.Columns.Add("cod_modelo", GetType(Integer))
        tbDiferencas.Rows.Add(stModelo.cod_produto, stModelo.cod_modelo)
        Dim tbModelos As New DataTable("modelos")
        tbModelos.Columns.Add("codigo", GetType(Integer))
        tbModelos.Rows.Add(stModelo.cod_modelo)

        Dim tbRetorno As New DataTable
        Dim wl_ok As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbRetorno = WebServiceLocal.frmInventario_efetivar_inventario_UmModelo_Servidor(wn_wregcliente, stLoja.codigo, stUsuario.codigo, tbDiferencas, tbModelos, stLoja.LojaMovEstoque)
            Catch ex As Exception
                wl_ok = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbRetorno = ws.frmInventario_efetivar_inventario_UmModelo_Servidor(wn_wregcliente, stLoja.codigo, stUsuario.codigo, tbDiferencas, tbModelos, stLoja.LojaMovEstoque)
                Finally
                    ws.Abort()
                End Try
            Catch ex As Exception
                wl_ok = False
            End Try
        End If
        fechar_aguardando()

        If wl_ok = False OrElse tbRetorno.Rows.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        If tbRetorno.Rows(0)("vf") = False Then
            erro_comum(tbRetorno.Rows(0)("mensagem"))
            Exit Sub
        End If
        mensagem("Entrada de Produto", "Entrada efetuada com sucesso.")
        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
