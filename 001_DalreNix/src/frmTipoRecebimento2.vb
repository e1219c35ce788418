Namespace DalreNix
Public Class frmTipoRecebimento2

    ''' <summary>
    ''' Sets which choices are visible from flags in chamada_formularios, read once at load, so
    ''' later flag changes do not affect an open form.
    ''' </summary>
    Private Sub frmTipoRecebimento2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the exact value "C" shows the ribXML group; any other value hides it.
        If chamada_formularios.wc_chamaformulario_recebimentocompleto = "C" Then
            ribXML.Visible = True
        Else
            ribXML.Visible = False
        End If

        ' cmdReceberSemPedido is shown only when the flag equals 3; a value of 1 or 2 hides it.
        If chamada_formularios.wn_chamaformulario_tiporecebimento = 3 Then
            cmdReceberSemPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Else
            cmdReceberSemPedido.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If
    End Sub

    Private Sub cmdReceberXML_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberXML.ItemClick
        ' Every button writes a code to the shared tiporecebimento field and then disposes the
        ' form, so the choice outlives the form; here the code is 3.
        VariaveisPublicas.stRecebimento.tiporecebimento = 3
        Dispose()
    End Sub

    Private Sub cmdHistorico_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdHistorico.ItemClick
        ' Code 4 is stored for cmdHistorico.
        VariaveisPublicas.stRecebimento.tiporecebimento = 4
        Dispose()
    End Sub

    Private Sub cmdReceberPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberPedido.ItemClick
        ' Code 1 is stored for cmdReceberPedido.
        VariaveisPublicas.stRecebimento.tiporecebimento = 1
        Dispose()
    End Sub

    Private Sub cmdReceberSemPedido_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdReceberSemPedido.ItemClick
        ' Code 2 is stored; this is the only button that can be hidden at load.
        VariaveisPublicas.stRecebimento.tiporecebimento = 2
        Dispose()
    End Sub

    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        ' Exiting stores 0, overwriting any code left by an earlier use.
        VariaveisPublicas.stRecebimento.tiporecebimento = 0
        Dispose()
    End Sub
End Class
End Namespace
