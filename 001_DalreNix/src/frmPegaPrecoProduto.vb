' Asks for a product price and passes it back through stModelo.precodigitado. Confirming with the
' button or with Enter in the field requires a value above zero. Cancelling sets the field to 0,
' so the caller can treat 0 as no price entered.
Namespace DalreNix
Public Class frmPegaPrecoProduto

    Private Sub frmPegaPrecoProduto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CalcEdit2.Value = 0
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If CalcEdit2.Value <= 0 Then
            Call mensagem("Atenção!", "Informe o preço do produto.")
            Exit Sub
        End If

        stModelo.precodigitado = CalcEdit2.Value

        Me.Dispose()

    End Sub

    Private Sub CalcEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CalcEdit2.KeyPress

        ' The double negation means this branch runs only for Enter (character 13).
        If Not e.KeyChar <> Chr(13) Then

            If CalcEdit2.Value <= 0 Then
                Call mensagem("Atenção!", "Informe o preço do produto.")
                Exit Sub
            End If

            stModelo.precodigitado = CalcEdit2.Value

            Me.Dispose()

        End If

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stModelo.precodigitado = 0

        Me.Dispose()
    End Sub

End Class
End Namespace
