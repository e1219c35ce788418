' Grosses up the entered amount by dividing by 0.84, then fills the synovo table with first and
' remaining installment values for one to six installments, which the confirm button prints as a
' report.
Namespace DalreNix
Public Class frmSynovo

    Private Sub frmSynovo_Load(sender As Object, e As EventArgs) Handles Me.Load
        DsVenda.Tables("synovo").Rows.Clear()
        lblSynovo.Text = ""
        ' Prefills from stFecharVenda.valorsynovo, and rows appear on load only when that value is
        ' positive.
        calValor.Value = stFecharVenda.valorsynovo
        If stFecharVenda.valorsynovo > 0 Then calcular()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Informe o valor financiado.")
            Exit Sub
        End If
        calcular()
    End Sub

    Public Function calcular() As Boolean
        Dim j As Integer
        Dim total As Single
        Dim parcelas As Single
        Dim rndparcelas As Single
        Dim primeira As Single
        DsVenda.Tables("synovo").Rows.Clear()
        lblSynovo.Text = ""
        total = (calValor.Value / 0.84)
        lblSynovo.Text = "R$ " & Format(total, "n2")
        For j = 1 To 6
            ' Each plan adds j to the base total, so an amount of 84 gives 100, and three
            ' installments total 103.
            total = calValor.Value / 0.84 + j
            parcelas = total / j 'calculando o valor das parcelas o valor total, dividido pelo período alcançado
            If j = 1 Then
                ' A single installment has no remaining ones, so demais is zero.
                rndparcelas = 0
            Else
                rndparcelas = Fix(parcelas) 'pegando a parte inteira do numero
            End If
            ' The first installment takes the fractional remainder: 103/3 is 34.33, remaining
            ' installments are 34, and the first is 103 - 68 = 35.
            primeira = (parcelas * j) - (rndparcelas * (j - 1))
            DsVenda.Tables("synovo").Rows.Add()
            With DsVenda.Tables("synovo").Rows(DsVenda.Tables("synovo").Rows.Count - 1)
                .Item("parcelamento") = j & " X"
                .Item("primeira") = Math.Round(primeira, 2)
                .Item("demais") = Math.Round(rndparcelas, 2)
            End With
        Next
        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' Nothing prints until calcular has filled rows.
        If DsVenda.Tables("synovo").Rows.Count = 0 Then Exit Sub
        Dim rpt As New rptSynovo
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = DsVenda
        rpt.Print("")
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
    
End Class
End Namespace
