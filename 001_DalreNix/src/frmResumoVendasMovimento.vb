Imports System.Data.SqlClient

Namespace DalreNix
' Totals of the period shown in frmMovimentoFinanceiro (issued entries only): by operation type and
' by payment form.
Public Class frmResumoVendasMovimento
    Private Sub frmResumoVendasMovimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wd_inicio As Date = frmMovimentoFinanceiro.wd_inicio
        Dim wd_final As Date = frmMovimentoFinanceiro.wd_final
        lblPeriodo.Text = "Período: " & Format(wd_inicio, "d") & " até " & Format(wd_final, "d")

        Dim tbTipo As New DataTable
        tbTipo.Columns.Add("descricao", GetType(String))
        tbTipo.Columns.Add("qtde", GetType(Integer))
        tbTipo.Columns.Add("valor", GetType(Decimal))
        For Each drTipo As DataRow In frmMovimentoFinanceiro.tbVendaTipo.Rows
            Dim wn_qtde As Integer = 0
            Dim wn_valor As Decimal = 0
            For Each dr As DataRow In frmMovimentoFinanceiro.tbMovimento.Rows
                If dr("cod_status") = 2 And dr("cod_vendatipo") = drTipo("codigo") Then
                    wn_qtde += 1
                    wn_valor += dr("vlliquido")
                End If
            Next
            If wn_qtde <> 0 Then tbTipo.Rows.Add(drTipo("descricao"), wn_qtde, wn_valor)
        Next

        Dim tbForma As New DataTable
        Dim cm As New SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "select venda_pagto.descricao,count(*) as qtde,sum(venda_financeiro.valor) as valor from venda_financeiro inner join venda_cabec on venda_financeiro.cod_venda=venda_cabec.codigo left join venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo where venda_cabec.data>=@pinicio and venda_cabec.data<=@pfinal and venda_cabec.cod_status=2 group by venda_pagto.descricao order by venda_pagto.descricao"
        cm.Parameters.Add("pinicio", SqlDbType.Date).Value = wd_inicio
        cm.Parameters.Add("pfinal", SqlDbType.Date).Value = wd_final
        Try
            Dim da As New SqlDataAdapter(cm)
            da.Fill(tbForma)
        Catch ex As Exception
            erro_comum(ex.Message)
            Me.Dispose()
            Exit Sub
        End Try

        GridControl1.DataSource = tbTipo
        GridControl2.DataSource = tbForma
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
