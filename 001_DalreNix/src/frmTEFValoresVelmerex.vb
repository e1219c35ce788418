' Collects a card or PIX amount for a TEF payment, checks it against the remaining balance in
' stEscolherForma, and passes it to ClasseTEF.TEF_recebervalor. On approval the shared stTEF
' structure receives the group, the installments, the payment-form code and confirma = True, and
' the form disposes itself, so the caller reads its results from stTEF afterwards. The
' payment-form code is searched in frmEscolherFormaPagto.tbFormas in three passes: by the
' transaction's brand code, then by a brand description found in the receipt text, then by group
' alone.
Namespace DalreNix
Public Class frmTEFValoresVelmerex

    Dim TEFClasse As New ClasseTEF

    Private Sub frmTEFValoresVelmerex_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        fraOpcoes.Enabled = True
        pnlErro.Visible = False
        lblMsgSiTef.Text = ""
        lblHistorico.Text = ""

        ' Clearing the option forces an explicit choice, because confirming rejects anything other
        ' than C, D or P.
        optDC.EditValue = ""
        ' Pre-fills the amount with whatever the caller left in stTEF.valor.
        calValor.Value = stTEF.valor

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim wn_codgrupo As Integer

        Dim wf_valor As Single


        If optDC.EditValue <> "C" And optDC.EditValue <> "D" And
           optDC.EditValue <> "P" Then

            Rotinas.mensagem("Atenção!", "Escolha o Tipo de Transação. Crédito, Débito ou PIX.")
            optDC.Focus()
            Exit Sub
        End If

        If calValor.Value = 0 Then

            Rotinas.mensagem("Atenção!", "Valor recebido não pode ser ZERO.")
            calValor.Focus()
            Exit Sub
        End If

        If calValor.Value < 0 Then

            Rotinas.mensagem("Atenção!", "Valor não pode ser Negativo.")
            calValor.Focus()
            Exit Sub
        End If

        ' The amount may not exceed the remaining balance; with valorsaldo 50.00, an entry of 60
        ' is rejected and the message shows 50.00.
        If CSng(calValor.Value) > stEscolherForma.valorsaldo Then

            Rotinas.mensagem("Atenção!", "Valor não pode ser maior que " & Format(stEscolherForma.valorsaldo, "n2") & ".")
            calValor.Focus()
            Exit Sub
        End If

        ' Disabled while the TEF call runs so the operator cannot change the choice
        ' mid-transaction; it is re-enabled only when the call fails.
        fraOpcoes.Enabled = False

        ' Group codes sent to TEF differ from those stored after approval: debit goes out as 2 but
        ' is saved as 4, and PIX goes out as 122 but is saved as 4.
        Select Case optDC.EditValue
            Case "C"
                wn_codgrupo = 3
            Case "D"
                wn_codgrupo = 2
            Case "P"
                wn_codgrupo = 122
        End Select

        wf_valor = calValor.Value

        stTEF.dc = optDC.EditValue
        stTEF.valor = calValor.Value

        stTEF.nomeform = Me.Name

        ' Only an approved transaction fills stTEF and closes the dialog. Otherwise the form stays
        ' open with the option buttons enabled again.
        If TEFClasse.TEF_recebervalor(wn_codgrupo, wf_valor) = True Then

            Select Case stTEF.dc

                Case "C"
                    stTEF.codgrupo = 3

                Case "D"

                    stTEF.codgrupo = 4
                Case "P"

                    stTEF.codgrupo = 4
                    ' PIX replaces any brand code left by the transaction with this fixed value,
                    ' so the lookup below searches tbFormas for that code.
                    stTEF.codigobandeira = "50050"
            End Select

            ' Zero installments means a single payment, so it is stored as 1.
            If stTEF.parcelas = 0 Then
                stTEF.parcelas = 1
            End If

            stTEF.codforma = codigo_forma_tef_correspondente(stTEF.codgrupo, stTEF.codigobandeira)

            stTEF.confirma = True

            ' Disposing closes the dialog; stTEF keeps the results for the caller.
            Me.Dispose()
        Else
            fraOpcoes.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Returns the "codigo" of the first matching tbFormas row, or 0 when none of the three passes
    ''' matches.
    ''' </summary>
    Function codigo_forma_tef_correspondente(wn_codgrupo As Integer, wc_codtef As String) As Integer

        Dim wn_codforma As Integer
        Dim wn_indice As Integer

        Dim wc_cartaoalternativacodigo As String
        Dim wc_textocupom As String

        Dim LinhaAux As DataRow

        wn_codforma = 0

        For wn_indice = 0 To frmEscolherFormaPagto.tbFormas.Rows.Count - 1

            LinhaAux = frmEscolherFormaPagto.tbFormas.Rows(wn_indice)

            ' The first pass needs both the brand code and cod_sistematef equal to
            ' stParametrosTEF.adm; a row with the right code but a different adm is skipped.
            If LinhaAux("cod_tef") = wc_codtef And
                LinhaAux("cod_sistematef") = stParametrosTEF.adm Then

                wn_codforma = LinhaAux("codigo")

                Exit For
            End If

            LinhaAux = Nothing
        Next

        If wn_codforma = 0 Then

            ' Both receipt texts are joined, each with a leading space, so a brand description
            ' printed on either receipt can be found.
            wc_textocupom = ""

            If Not IsDBNull(stTEF.TextoCupomCliente) Then

                wc_textocupom = wc_textocupom & " " & stTEF.TextoCupomCliente

            End If

            If Not IsDBNull(stTEF.TextoCupomLoja) Then

                wc_textocupom = wc_textocupom & " " & stTEF.TextoCupomLoja

            End If

            wc_cartaoalternativacodigo = verifica_codigo_bandeira_alternativa(wc_textocupom)

            If wc_cartaoalternativacodigo <> "" Then

                For wn_indice = 0 To frmEscolherFormaPagto.tbFormas.Rows.Count - 1

                    LinhaAux = frmEscolherFormaPagto.tbFormas.Rows(wn_indice)

                    If LinhaAux("cod_tef") = wc_cartaoalternativacodigo And
                        LinhaAux("cod_sistematef") = stParametrosTEF.adm Then

                        wn_codforma = LinhaAux("codigo")

                        Exit For
                    End If

                    LinhaAux = Nothing

                Next

            End If

            ' The last pass matches on cod_grupo only and ignores adm, so it returns the first row
            ' of that group.
            If wn_codforma = 0 Then

                For wn_indice = 0 To frmEscolherFormaPagto.tbFormas.Rows.Count - 1

                    LinhaAux = frmEscolherFormaPagto.tbFormas.Rows(wn_indice)

                    If LinhaAux("cod_grupo") = wn_codgrupo Then

                        wn_codforma = LinhaAux("codigo")

                        Exit For
                    End If

                    LinhaAux = Nothing
                Next

            End If

        End If

        Return wn_codforma

    End Function


    ''' <summary>
    ''' Builds a table from wc_stringcodigostef: each entry taken between "|" markers is split at
    ''' ":" into a description and a code. It returns the code of the first description found in the
    ''' receipt text, or "" if there are no entries, no match, or any exception.
    ''' </summary>
    Function verifica_codigo_bandeira_alternativa(wc_textocomprovante As String) As String

        Dim wn_ind As Integer

        Dim wc_string As String
        Dim wc_linha As String
        Dim wc_retorno As String
        Dim LinhaAux As DataRow

        Dim tbBandeiras As New DataTable

        wc_string = ""
        wc_linha = ""
        wc_retorno = ""

        If Not IsDBNull(wc_stringcodigostef) Then
            wc_string = Trim(wc_stringcodigostef)
        End If

        tbBandeiras.Columns.Add("descricao", GetType(String))
        tbBandeiras.Columns.Add("codigo", GetType(String))

        Try
            If wc_string <> "" Then

                Do
                    wc_linha = Rotinas.conteudo_linha_entretexto(wc_string, "|", "|")

                    If wc_linha <> "" Then

                        tbBandeiras.Rows.Add()
                        LinhaAux = tbBandeiras.Rows(tbBandeiras.Rows.Count - 1)

                        LinhaAux("descricao") = Rotinas.conteudo_linha_antestexto(wc_linha, ":")

                        wc_linha = Rotinas.conteudo_linha_apostexto(wc_linha, ":")

                        LinhaAux("codigo") = wc_linha

                        LinhaAux = Nothing

                        ' Cutting the string after the code just read lets the next pass pick up
                        ' the following entry; the loop ends when no entry is extracted.
                        wc_string = Rotinas.conteudo_linha_apostexto(wc_string, wc_linha)

                    Else

                        Exit Do

                    End If

                Loop

            End If

            If tbBandeiras.Rows.Count = 0 Then

                Return ""

            End If

            ' The first description found wins, so entry order in wc_stringcodigostef decides
            ' between brands whose names overlap.
            For wn_ind = 0 To tbBandeiras.Rows.Count - 1

                LinhaAux = tbBandeiras.Rows(wn_ind)

                If Rotinas.verificar_texto_existe_string(wc_textocomprovante, LinhaAux("descricao")) = True Then

                    wc_retorno = LinhaAux("codigo")

                    Exit For
                End If

                LinhaAux = Nothing
            Next

        Catch ex As Exception
            ' A parsing error gives "", which makes the caller fall through to the group-only
            ' lookup.
            wc_retorno = ""
        End Try


        Return wc_retorno

    End Function

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' confirma False tells the caller that no payment was made.
        stTEF.confirma = False
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Prints nothing when both receipt texts are empty, one receipt when only one text has
    ''' content, and two separate receipts when both do.
    ''' </summary>
    Private Sub ImprimirCupomEmSuaImpressoraNaoFiscal_ESTANACLASSETEF()


        Dim wc_textocupomcliente As String
        Dim wc_textocuponloja As String
        Dim rpt As rptTEFComprovante

        wc_textocupomcliente = ""
        wc_textocuponloja = ""


        If Not IsDBNull(stTEF.TextoCupomCliente) Then

            wc_textocupomcliente = stTEF.TextoCupomCliente

            wc_textocupomcliente = Trim(wc_textocupomcliente)

        End If

        If Not IsDBNull(stTEF.TextoCupomLoja) Then

            wc_textocuponloja = stTEF.TextoCupomLoja

            wc_textocuponloja = Trim(wc_textocuponloja)

        End If


        If (wc_textocupomcliente = "" And wc_textocuponloja = "") Then

        ElseIf wc_textocupomcliente = "" Or wc_textocuponloja = "" Then

            rpt = New rptTEFComprovante()
            rpt.ShowPrintMarginsWarning = False
            ' Concatenation is enough here because one of the two texts is empty.
            rpt.cellTexto.Text = wc_textocupomcliente & wc_textocuponloja
            rpt.Print("")

        Else

            rpt = New rptTEFComprovante()
            rpt.ShowPrintMarginsWarning = False
            rpt.cellTexto.Text = wc_textocupomcliente
            rpt.Print("")

            rpt = New rptTEFComprovante()
            rpt.ShowPrintMarginsWarning = False
            rpt.cellTexto.Text = wc_textocuponloja
            rpt.Print("")

        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Closes without touching stTEF.confirma, so it keeps whatever value it already had.
        Me.Dispose()

    End Sub

End Class
End Namespace
