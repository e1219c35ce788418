' Computes the updated value of a late installment by adding a flat percentage fine and a monthly
' interest rate from a matching band, prorated by day, with the total rounded to two decimals.
Namespace DalreNix
Module cred_rotinas

    Public Function calcula_juros_parcela(ByVal wn_codstatus As Integer, wn_diasatraso As Integer, ByVal wn_valorparcela As Single, ByVal wn_multa As Single, ByVal wn_toleranciadias As Integer, ByVal wn_iniciocontagemjuros As Integer, ByVal wl_liberamulta As Integer, ByVal wl_liberajuros As Integer, ByVal tbFaixasJuros As DataTable) As Single
        Dim wn_valoratual As Single = 0
        Dim wn_multavalor As Single = 0
        Dim wn_jurosvalor As Single = 0
        Dim wn_jurosperc As Single = 0
        Dim wn_diasatrasojuros As Integer
        ' Interest days count only past wn_iniciocontagemjuros; e.g. 10 days late with a start of
        ' 3 gives 7 interest days.
        If wn_diasatraso > wn_iniciocontagemjuros Then
            wn_diasatrasojuros = wn_diasatraso - wn_iniciocontagemjuros
        Else
            wn_diasatrasojuros = 0
        End If

        ' When a condition below fails, the original value is returned unchanged and unrounded.
        wn_valoratual = wn_valorparcela
        If wn_codstatus = 1 Then

            If wn_diasatraso > 0 Then
                If wn_diasatraso > wn_toleranciadias Then
                    ' If days late pass the tolerance but not the interest start, nothing is
                    ' added, yet the value is still rounded at the end.
                    If wn_diasatrasojuros > 0 Then
                        'multa
                        If wl_liberamulta = 0 Then
                            ' A flag of 0 means the charge applies; any other value waives it.
                            wn_multavalor = wn_valorparcela * wn_multa / 100
                        End If

                        'juros
                        If wl_liberajuros = 0 Then
                            Dim drFaixa As System.Data.DataRow
                            Dim wni As Integer
                            For wni = 0 To tbFaixasJuros.Rows.Count - 1
                                drFaixa = tbFaixasJuros.Rows(wni)
                                ' Bands match on total days late, with inclusive bounds, and the
                                ' first matching row wins; with no match, interest stays zero.
                                If wn_diasatraso >= drFaixa.Item("inicio") And wn_diasatraso <= drFaixa.Item("final") Then
                                    wn_jurosperc = drFaixa.Item("vjuros")
                                    wn_jurosvalor = wn_valorparcela * wn_jurosperc / 100
                                    ' tranforma o % de juros que é para mês em dias
                                    wn_jurosvalor = wn_jurosvalor / 30
                                    'calcula o juros, considerando os dias de atraso
                                    wn_jurosvalor = wn_jurosvalor * wn_diasatrasojuros

                                    Exit For
                                End If
                                drFaixa = Nothing
                            Next
                        End If

                    End If

                    ' Example: a value of 100 with a 2% fine and a 3% band over 7 interest days
                    ' gives 100 + 2.00 + 0.70 = 102.70.
                    wn_valoratual = wn_valorparcela + wn_multavalor + wn_jurosvalor
                    wn_valoratual = Math.Round(wn_valoratual, 2)
                End If
            End If

        End If

        Return wn_valoratual

    End Function

End Module
End Namespace
