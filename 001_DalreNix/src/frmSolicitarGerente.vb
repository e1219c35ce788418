Namespace DalreNix
' Manager password for an exchange. tipoautorizatroca: 0 cancelled, 1 ordinary exchange,
' 2 items outside the exchange policy (the order then prints the authorization footer).
Public Class frmSolicitarGerente
    Private Sub autorizar(ByVal wn_tipo As Integer)
        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 50
        stUsuario.permitecancelar = True
        frmTecladoVirtual.ShowDialog()
        If Not stUsuario.confirma Then Exit Sub
        stUsuario.codigoultimotroca = stUsuario.codigoultimaautorizacao
        stUsuario.tipoautorizatroca = wn_tipo
        Me.Dispose()
    End Sub

    Private Sub cmdTroca_Click(sender As Object, e As EventArgs) Handles cmdTroca.Click
        autorizar(1)
    End Sub

    Private Sub cmdDesacordo_Click(sender As Object, e As EventArgs) Handles cmdDesacordo.Click
        autorizar(2)
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stUsuario.tipoautorizatroca = 0
        Me.Dispose()
    End Sub
End Class
End Namespace
