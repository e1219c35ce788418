' When the form loads, verificar_tempo runs first with type 1, which limits sales to the current
' station, and then with type 2, which covers all stations. Each run sums today's payments in two
' payment groups and today's 'S' item totals, then subtracts the second sum from the first and
' rounds the result. The magnitude appears in that type's label, and the panel colour gives the
' sign: grey for zero, dark green for positive, red for negative. A failed run disposes the form,
' and so does the first tick of Timer1.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmTempoComunicacao
    Private Sub frmTempoComunicacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblTempo.Text = ""
        Me.fraCor.BackColor = Color.DarkGreen

        ' Type 2 runs only if type 1 succeeds, so when the first query fails, lblTempo2 and
        ' fraCor2 are never updated before the form is disposed.
        If Not verificar_tempo(1) Then
            Me.Dispose()
        Else
            If Not verificar_tempo(2) Then
                Me.Dispose()
            End If
        End If
    End Sub

    Public Function verificar_tempo(wn_tipo As Integer) As Boolean
        Dim stSQL As String = ""
        Dim stSQL2 As String = ""

        Dim stFiltroNfce As String = ""
        ' The trailing "and " lets the filter sit between the other conditions. For type 2 it
        ' stays empty, so neither query references @pestacao and that parameter is not added.
        If wn_tipo = 1 Then stFiltroNfce = "venda_cabec.cod_estacao=@pestacao and "

        Try
            stSQL = "select isnull(sum(venda_financeiro.valor),0) as valor_dc from venda_financeiro inner join venda_cabec on venda_financeiro.cod_venda=venda_cabec.codigo " +
                    "inner join venda_pagto on venda_financeiro.cod_vendapagto=venda_pagto.codigo " +
                    "where (venda_pagto.cod_grupo = 3 or venda_pagto.cod_grupo = 4) and " +
                    "venda_cabec.cod_status=2 and venda_cabec.cod_vendatipo<=3 and " + stFiltroNfce + "venda_cabec.data=@phoje"

            Dim scSQL As New SqlCommand
            scSQL.Connection = cnLoja
            scSQL.CommandText = stSQL
            If wn_tipo = 1 Then
                scSQL.Parameters.Add("pestacao", SqlDbType.VarChar)
                scSQL.Parameters("pestacao").Value = stLoja.estacao
            End If
            scSQL.Parameters.Add("phoje", SqlDbType.Date)
            scSQL.Parameters("phoje").Value = Today

            ' Uses the same status, type, station and date filters as the first query, and adds
            ' operacao 'S' and tiposn 0.
            stSQL2 = "select isnull(sum(venda_item.precototal),0) as valor_saidas from venda_item inner join venda_cabec " +
             "on venda_item.cod_venda=venda_cabec.codigo " +
             "where venda_cabec.cod_status=2 and venda_cabec.cod_vendatipo<=3 and " +
             stFiltroNfce +
             "venda_cabec.data=@phoje and venda_item.operacao='S' and venda_cabec.tiposn=0"


            Dim scSQL2 As New SqlCommand
            scSQL2.Connection = cnLoja
            scSQL2.CommandText = stSQL2
            If wn_tipo = 1 Then
                scSQL2.Parameters.Add("pestacao", SqlDbType.VarChar)
                scSQL2.Parameters("pestacao").Value = stLoja.estacao
            End If
            scSQL2.Parameters.Add("phoje", SqlDbType.Date)
            scSQL2.Parameters("phoje").Value = Today

            Dim wn_valor_dc As Single = 0
            Dim wn_valor_saidas As Single = 0
            Dim wn_valor_caixa As Single = 0

            ' isnull in both queries returns 0 instead of DBNull on a day with no matching rows,
            ' so CSng does not throw.
            abrir_cnSQL(cnLoja)
            wn_valor_dc = CSng(scSQL.ExecuteScalar)
            wn_valor_saidas = CSng(scSQL2.ExecuteScalar)
            fechar_cn(cnLoja)

            wn_valor_caixa = wn_valor_dc - wn_valor_saidas
            ' Math.Round uses banker's rounding, so a difference of 12.5 becomes 12, not 13.
            wn_valor_caixa = CSng(Math.Round(wn_valor_caixa, 0))
            If wn_tipo = 1 Then
                If wn_valor_caixa = 0 Then
                    lblTempo.Text = "0 seg."
                    fraCor.BackColor = Color.DimGray
                Else
                    If wn_valor_caixa > 0 Then
                        lblTempo.Text = wn_valor_caixa.ToString + " seg."
                        fraCor.BackColor = Color.DarkGreen
                    Else
                        ' Only the absolute value is shown, so the sign is carried by the colour
                        ' alone. For example, -7 shows "7 seg." on red.
                        wn_valor_caixa *= -1
                        lblTempo.Text = wn_valor_caixa.ToString + " seg."
                        fraCor.BackColor = Color.Red
                    End If
                End If
            Else
                If wn_valor_caixa = 0 Then
                    lblTempo2.Text = "0 hr."
                    fraCor2.BackColor = Color.DimGray
                Else
                    If wn_valor_caixa > 0 Then
                        lblTempo2.Text = wn_valor_caixa.ToString + " hr."
                        fraCor2.BackColor = Color.DarkGreen
                    Else
                        wn_valor_caixa *= -1
                        lblTempo2.Text = wn_valor_caixa.ToString + " hr."
                        fraCor2.BackColor = Color.Red
                    End If
                End If
            End If

            Return True

        Catch ex As Exception
            ' The error is reported, and the connection is closed if it was left open. Returning
            ' False makes Load dispose the form.
            erro_comum(Err.Description)
            If cnLoja.State <> ConnectionState.Closed Then fechar_cn(cnLoja)
            Return False
        End Try
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Closes the form on the first tick, whatever the queries returned.
        Me.Dispose()
    End Sub
End Class
End Namespace
