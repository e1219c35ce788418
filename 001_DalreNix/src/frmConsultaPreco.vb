Namespace DalreNix
' Prices of every colour of the model in stModelo.
Public Class frmConsultaPreco
    Private Sub frmConsultaPreco_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblModelo.Text = Trim(stModelo.descr_marca) & " - " & Trim(stModelo.descr_modelo)
        exibir_aguardando()
        Dim tbCor As DataTable = carrega_cadastro_padrao_int("modelo_cor", "cod_modelo", stModelo.cod_modelo, "cor_aux")
        fechar_aguardando()
        If tb_Vazia(tbCor) Then
            erro_comum("Não foi possível carregar tabelas locais.")
            Me.Dispose()
            Exit Sub
        End If
        colprecoatacado.Visible = stLoja.atacado_usar
        GridControl1.DataSource = tbCor
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
