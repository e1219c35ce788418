' Builds the installment rows of DsPagar.parcelamento for a receivable. It uses the invoice value
' in CalcEdit1, the installment count in SpinEdit1, the first title number in TextEdit1 and the
' first due date in DateEdit2. cmdAvancar_Click validates these inputs, clears the table, and then
' gives each installment a title number (directly or through numero_titulo and letra_sulfixo), a
' due date (from the formapagto day offsets or in monthly steps) and an equal share of the value.
' exibe_oculta_label_divergente compares the sum of the shares with the invoice value after the
' rows are built and again whenever a grid row is edited. DateEdit1_LostFocus presets DateEdit2
' from the first formapagto offset.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmReceberIntegrado
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmdAvancar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAvancar.Click

        If CalcEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o valor da Nota Fiscal.")
            Exit Sub
        End If
        If CalcEdit1.Value < 0 Then
            mensagem("Atenção!", "Valor da Nota Fiscal não pode ser negativo.")
            Exit Sub
        End If
        If Trim(TextEdit1.Text) = "" Then
            mensagem("Atenção!", "Informe o número do primeiro título.")
            Exit Sub
        End If
        If IsDate(DateEdit2.EditValue) = False Then
            mensagem("Atenção!", "Informe a data do primeiro vencimento.")
            Exit Sub
        End If

        ' Rows from a previous run are cleared, so pressing the button again rebuilds the schedule
        ' instead of appending to it.
        DsPagar.parcelamento.Rows.Clear()

        Dim ldt_wdata As Date = CDate(DateEdit2.EditValue)

        ' When the installment count equals the number of formapagto rows, each row's qtde is a
        ' day offset. The base date is moved back by the first offset so that installment n falls
        ' at the base plus the offset in row n-1. With offsets 30, 60, 90 and a first due date D,
        ' the base is D-30, and installments 2 and 3 fall on D+30 and D+60.
        If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
            If SpinEdit1.Value = dsTabelas.Tables("formapagto").Rows.Count Then
                ldt_wdata = ldt_wdata.AddDays(dsTabelas.Tables("formapagto").Rows(0).Item("qtde") * -1)
            End If
        End If

        Dim lc_wprefixo As String = ""
        Dim lc_wsulfixo As String = ""
        Dim lc_separa As String = ""
        Dim lb_numero As Boolean = False
        Dim lb_lealetra As Boolean = False
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text <> "" Then

            ' The separator is chosen by priority: slash, dot, hyphen, then backslash. Only if
            ' none of them appears does a trailing capital A select letter mode.
            If verificar_texto_existe_string(TextEdit1.Text, "/") = True Then
                lc_separa = "/"
            Else
                If verificar_texto_existe_string(TextEdit1.Text, ".") = True Then
                    lc_separa = "."
                Else
                    If verificar_texto_existe_string(TextEdit1.Text, "-") = True Then
                        lc_separa = "-"
                    Else
                        If verificar_texto_existe_string(TextEdit1.Text, "\") = True Then
                            lc_separa = "\"
                        Else
                            If Mid(TextEdit1.Text, Len(TextEdit1.Text), 1) = "A" Then
                                lc_separa = "A"
                            End If
                        End If
                    End If
                End If
            End If
            If lc_separa <> "" Then
                ' neste caso o sulfixo é separado pelas letras do alfabeto maiúsculas
                If lc_separa = "A" Then
                    ' In letter mode, "123A" gives prefix "123", suffix "A" and no separator, so
                    ' the later titles read "123B", "123C" and so on.
                    lc_wprefixo = Mid(TextEdit1.Text, 1, Len(TextEdit1.Text) - 1)
                    lc_wsulfixo = "A"
                    lc_separa = ""
                    lb_lealetra = True
                Else
                    ' Only a numeric suffix or the suffix "A" switches on numero_titulo. Any other
                    ' suffix leaves lb_lealetra False, and every installment repeats the typed
                    ' text.
                    lc_wprefixo = conteudo_linha_antestexto(TextEdit1.Text, lc_separa)
                    lc_wsulfixo = conteudo_linha_apostexto(TextEdit1.Text, lc_separa)
                    If IsNumeric(lc_wsulfixo) = True Then
                        lb_lealetra = True
                    End If
                    If lc_wsulfixo = "A" Then
                        lb_lealetra = True
                    End If
                End If
            Else
                ' With no separator, a purely numeric title is incremented per installment; any
                ' other text is repeated unchanged.
                If IsNumeric(TextEdit1.Text) = True Then
                    lb_numero = True
                End If
            End If

        End If
        Dim ln As Integer
        For ln = 1 To SpinEdit1.Value
            DsPagar.parcelamento.Rows.Add()
            With DsPagar.parcelamento.Rows(DsPagar.parcelamento.Rows.Count - 1)

                If lb_lealetra = False Then
                    If lb_numero = True Then
                        If ln = 1 Then
                            .Item("titulo") = TextEdit1.Text
                        Else
                            ' Val drops leading zeros, so "0050" gives 51 and 52 for installments
                            ' 2 and 3, while installment 1 keeps "0050".
                            .Item("titulo") = Val(TextEdit1.Text) + (ln - 1)
                        End If
                    Else
                        .Item("titulo") = TextEdit1.Text
                    End If
                Else
                    .Item("titulo") = numero_titulo(ln, lc_wprefixo, lc_wsulfixo, lc_separa)

                End If
                ' The first installment takes DateEdit2 as entered. Later installments use the
                ' base date, stepped by the offsets when the counts match and by one month per
                ' installment otherwise.
                If ln = 1 Then
                    .Item("dtvencimento") = DateEdit2.EditValue
                Else
                    If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
                        If SpinEdit1.Value = dsTabelas.Tables("formapagto").Rows.Count Then
                            ' Rows(ln - 1) stays in range because this branch requires
                            ' SpinEdit1.Value to equal the row count.
                            .Item("dtvencimento") = ldt_wdata.AddDays(dsTabelas.Tables("formapagto").Rows(ln - 1).Item("qtde"))
                        Else
                            .Item("dtvencimento") = ldt_wdata.AddMonths(ln - 1)
                        End If
                    Else
                        .Item("dtvencimento") = ldt_wdata.AddMonths(ln - 1)
                    End If
                End If

                ' Every installment gets the same rounded share, so 100.00 over 3 gives 33.33
                ' each, which sums to 99.99 and makes the divergence label appear.
                .Item("vloriginal") = Math.Round(CalcEdit1.Value / SpinEdit1.Value, 2)


            End With
        Next
        exibe_oculta_label_divergente()

    End Sub


    ''' <summary>
    ''' Installment 1 reuses the typed suffix. Later installments either replace "A" with the letter
    ''' from letra_sulfixo or add wn_parcela - 1 to the numeric suffix. Any result longer than 15
    ''' characters becomes an empty string.
    ''' </summary>
    Public Function numero_titulo(ByVal wn_parcela As Integer, ByVal wc_prefixo As String, ByVal wc_sulfixo As String, ByVal wc_separa As String) As String
        Dim lc_codigo As String = ""

        If wc_sulfixo = "A" Then
            If wn_parcela = 1 Then
                lc_codigo = wc_prefixo & wc_separa & wc_sulfixo
            Else
                ' Beyond installment 26, letra_sulfixo returns an empty string, so the title ends
                ' at the separator, for example plain "123" in trailing-A mode.
                lc_codigo = wc_prefixo & wc_separa & letra_sulfixo(wn_parcela)
            End If
            If Len(lc_codigo) > 15 Then
                lc_codigo = ""
            End If
        Else
            Try
                ' The original suffix width is passed to strzeron. For "NF/007", installment 3
                ' computes 7 + 2 = 9 and passes width 3.
                Dim ln_len As Integer = Len(wc_sulfixo)
                Dim ln_numero As Integer = wc_sulfixo
                If wn_parcela = 1 Then
                    lc_codigo = wc_prefixo & wc_separa & wc_sulfixo
                Else
                    ln_numero = ln_numero + wn_parcela - 1
                    lc_codigo = wc_prefixo & wc_separa & strzeron(ln_numero, ln_len)
                End If
                If Len(lc_codigo) > 15 Then
                    lc_codigo = ""
                End If
            Catch ex As Exception
                lc_codigo = ""
            End Try
        End If

        Return lc_codigo
    End Function
    ''' <summary>
    ''' Installment numbers 2 to 26 map to the letters B to Z, and every other number gives an empty
    ''' string. Installment 1 never reaches this function, because numero_titulo keeps "A" for it.
    ''' </summary>
    Public Function letra_sulfixo(ByVal wn_parcela As Integer) As String
        Dim lc_letra As String = ""
        Select Case wn_parcela
            Case 2
                lc_letra = "B"
            Case 3
                lc_letra = "C"
            Case 4
                lc_letra = "D"
            Case 5
                lc_letra = "E"
            Case 6
                lc_letra = "F"
            Case 7
                lc_letra = "G"
            Case 8
                lc_letra = "H"
            Case 9
                lc_letra = "I"
            Case 10
                lc_letra = "J"
            Case 11
                lc_letra = "K"
            Case 12
                lc_letra = "L"
            Case 13
                lc_letra = "M"
            Case 14
                lc_letra = "N"
            Case 15
                lc_letra = "O"
            Case 16
                lc_letra = "P"
            Case 17
                lc_letra = "Q"
            Case 18
                lc_letra = "R"
            Case 19
                lc_letra = "S"
            Case 20
                lc_letra = "T"
            Case 21
                lc_letra = "U"
            Case 22
                lc_letra = "V"
            Case 23
                lc_letra = "W"
            Case 24
                lc_letra = "X"
            Case 25
                lc_letra = "Y"
            Case 26
                lc_letra = "Z"
            Case Else
                lc_letra = ""
        End Select
        Return lc_letra
    End Function

    ''' <summary>
    ''' The total is re-checked after any edit in the grid, such as a changed installment value.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        exibe_oculta_label_divergente()
    End Sub
    Public Function exibe_oculta_label_divergente() As Boolean
        Dim ln_loop As Integer
        Dim ln_soma As Decimal = 0

        ' The sum runs over every row currently in parcelamento, including rows edited by hand.
        For ln_loop = 0 To DsPagar.parcelamento.Rows.Count - 1
            With DsPagar.parcelamento.Rows(ln_loop)
                ln_soma += .Item("vloriginal")
            End With
        Next
        ' Both sides are rounded to two decimals before the comparison, so any difference of a
        ' cent or more shows the label.
        Dim ln_somatot As Decimal = Math.Round(ln_soma, 2)
        Dim ln_valor_nota_fiscal As Decimal = Math.Round(CalcEdit1.Value, 2)

        Dim ln_diferenca As Single = ln_somatot - ln_valor_nota_fiscal
        If ln_diferenca = 0 Then
            lblDivergente.Visible = False
        Else
            lblDivergente.Visible = True
        End If

        ' The result is always True, and neither caller in this class uses it.
        Return True


    End Function


    ''' <summary>
    ''' This presets the first due date to DateEdit1 plus the first formapagto offset.
    ''' cmdAvancar_Click later subtracts that same offset, so when the counts match, the offsets
    ''' count from the DateEdit1 date.
    ''' </summary>
    Private Sub DateEdit1_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles DateEdit1.LostFocus

        If dsTabelas.Tables("formapagto").Rows.Count <> 0 Then
            If IsDate(DateEdit1.EditValue) = True Then
                Dim ldt_wdata As Date = CDate(DateEdit1.EditValue)
                DateEdit2.DateTime = ldt_wdata.AddDays(dsTabelas.Tables("formapagto").Rows(0).Item("qtde"))
            End If
        End If

    End Sub
End Class
End Namespace
