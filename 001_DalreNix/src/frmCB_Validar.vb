' Validates the customer's redemption codes for a cashback or a discount coupon before the sale is
' closed. It works directly on frmFecharVenda.tbCashback, which is bound to the grid. On load,
' frmFecharVenda.wn_tipocashcupomescolhido (1 for cashback, 2 or 3 for coupons) sets the captions
' and which links are shown. The confirm link first runs consiste_campos_cash or
' consiste_campos_cupom. It then marks the rows whose codes were accepted, writes the result into
' stCashback, sets stCashback.confirma and disposes the form. Those checks also turn null codes
' into empty strings, and the loops after them depend on that.
Namespace DalreNix
Public Class frmCB_Validar

    ''' <summary>
    ''' Binds the grid straight to the caller's table, so any code typed in the grid is written into
    ''' that shared DataTable.
    ''' </summary>
    Private Sub frmCB_Exibir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CbcabecBindingSource.DataSource = frmFecharVenda.tbCashback

        fraCashParcial.Visible = False
        lblParcial.Text = ""

        ' Total of every row's vlemissao, whether or not a code has been typed. It is only used to
        ' decide whether to show the partial-value frame.
        Dim wn_valorcash As Single = retorna_valor_total_todos_cashbacks()

        Select Case frmFecharVenda.wn_tipocashcupomescolhido

            Case 1  'cashback 

                ' The partial label appears only when a nonzero partial value is below the total.
                ' For example, valorparcial 15 with rows of 10 and 30 (total 40) shows "R$ 15,00";
                ' valorparcial 40 or 0 keeps the frame hidden.
                If stCashback.valorparcial <> 0 Then
                    If stCashback.valorparcial < wn_valorcash Then
                        fraCashParcial.Visible = True
                        lblParcial.Text = "R$ " & Format(stCashback.valorparcial, "n2")
                    End If
                End If

                Me.Text = "Cashback do Cliente"
                ' The same vlemissao column holds a cashback amount, a discount percentage or a
                ' coupon value, depending on the chosen type, so only its caption changes.
                GridView2.Columns("vlemissao").Caption = "Valor Cashback"
                navRegras.Visible = False

            Case 2  'cupom de desconto

                Me.Text = "Cupom de Desconto do Cliente"
                GridView2.Columns("vlemissao").Caption = "% de Desconto"
                navRegras.Visible = True

            Case 3  'cupom de desconto

                Me.Text = "Cupom de Desconto do Cliente"
                GridView2.Columns("vlemissao").Caption = "Valor do Cupom"
                navRegras.Visible = True

        End Select


    End Sub

    ''' <summary>
    ''' Adds up vlemissao over all rows of frmFecharVenda.tbCashback in a Single; an empty table
    ''' returns 0.
    ''' </summary>
    Public Function retorna_valor_total_todos_cashbacks() As Single
        Dim wn_Cash As Single = 0
        Dim i As Integer

        For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
            With frmFecharVenda.tbCashback.Rows(i)
                wn_Cash += .Item("vlemissao")
            End With
        Next

        Return wn_Cash
    End Function

    ''' <summary>
    ''' Confirm action. Nothing in stCashback is changed unless the validation for the current type
    ''' returns True.
    ''' </summary>
    Private Sub navSMS_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSMS.LinkClicked

        Select Case frmFecharVenda.wn_tipocashcupomescolhido

            Case 1  'cashback 

                If consiste_campos_cash() = False Then
                    Exit Sub
                End If

            Case 2  'cupom 

                If consiste_campos_cupom() = False Then
                    Exit Sub
                End If

            Case 3  'cupom 

                If consiste_campos_cupom() = False Then
                    Exit Sub
                End If

        End Select

        ' Reset here because the cashback branch adds to this value row by row, and the coupon
        ' branches overwrite it.
        stCashback.valor = 0

        Dim i As Integer
        ' The sale's starting value is split across the redeemed cashbacks or copied whole onto
        ' the coupon row.
        Dim wn_valorvenda As Single = frmFecharVenda.wn_valorinicial


        Select Case frmFecharVenda.wn_tipocashcupomescolhido

            Case 1

                ' Each row with a typed code is marked validou, and its value is added to the
                ' amount redeemed.
                For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
                    With frmFecharVenda.tbCashback.Rows(i)
                        If .Item("codigoresgate") <> "" Then
                            .Item("validou") = True
                            stCashback.valor += .Item("vlemissao")
                        End If
                    End With
                Next

                ' Guards the division below. The sale value is split in proportion to each
                ' redeemed row: sale 100 with rows of 10 and 30 gives a total of 40, so 100*10/40
                ' = 25 and 100*30/40 = 75, each rounded to two decimals.
                If stCashback.valor <> 0 Then
                    For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
                        With frmFecharVenda.tbCashback.Rows(i)
                            If .Item("codigoresgate") <> "" Then
                                .Item("vlvendaproporcional") = Math.Round(((wn_valorvenda * .Item("vlemissao")) / stCashback.valor), 2)
                            End If
                        End With
                    Next
                End If

            Case 2

                ' The coupon check allows only one filled code, so the first row with a code is
                ' the only one used.
                For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
                    With frmFecharVenda.tbCashback.Rows(i)
                        If .Item("codigoresgate") <> "" Then
                            .Item("validou") = True
                            .Item("vlvendaproporcional") = wn_valorvenda
                            stCashback.valor = .Item("vlemissao")

                            ' A null brand or category is stored as 0 in stCashback.
                            If IsDBNull(.Item("cod_marca")) Then
                                stCashback.marca = 0
                            Else
                                stCashback.marca = .Item("cod_marca")
                            End If

                            If IsDBNull(.Item("cod_categoria")) Then
                                stCashback.categoria = 0
                            Else
                                stCashback.categoria = .Item("cod_categoria")
                            End If

                            ' Stops at the first code found, so stCashback holds a single coupon's
                            ' data.
                            Exit For

                        End If
                    End With
                Next

            Case 3

                For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
                    With frmFecharVenda.tbCashback.Rows(i)
                        If .Item("codigoresgate") <> "" Then
                            .Item("validou") = True
                            .Item("vlvendaproporcional") = wn_valorvenda
                            stCashback.valor = .Item("vlemissao")

                            ' This coupon type clears brand and category and carries the minimum
                            ' purchase from the row instead.
                            stCashback.marca = 0
                            stCashback.categoria = 0
                            stCashback.compraminima = .Item("compraminima")

                            Exit For

                        End If
                    End With
                Next

        End Select

        ' Read after the form closes; leaving through navSair keeps confirma as it was.
        stCashback.confirma = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Checks cashback codes against the row's UtilizacaoMultipla setting: 1 accepts any number of
    ''' codes, 2 needs every row filled, and 3 needs exactly one.
    ''' </summary>
    Public Function consiste_campos_cash() As Boolean
        Dim i As Integer
        Dim wn_linha As Integer = 0


        For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
            With frmFecharVenda.tbCashback.Rows(i)

                ' Null codes become empty strings here, so the <> "" tests in this form compare
                ' strings.
                If IsDBNull(.Item("codigoresgate")) Then
                    .Item("codigoresgate") = ""
                End If

                If .Item("codigoresgate") <> "" Then
                    wn_linha += 1
                End If

            End With
        Next

        ' When no code was typed, the message depends on whether there is a single cashback or
        ' several, and on the rule from the first row.
        If wn_linha = 0 Then
            If frmFecharVenda.tbCashback.Rows.Count = 1 Then
                mensagem("Atenção!", "Informe o código de resgate.")

            Else

                ' Only the first row's UtilizacaoMultipla is read, and it is applied to the whole
                ' table.
                Select Case (frmFecharVenda.tbCashback.Rows(0).Item("UtilizacaoMultipla"))

                    Case 1
                        mensagem("Atenção!", "Informe os códigos de resgate que serão utilizados.")

                    Case 2
                        mensagem("Atenção!", "Informe todos os códigos de resgate.")

                    Case 3
                        mensagem("Atenção!", "Informe um dos códigos de resgate.")

                End Select

            End If

            Return False

        Else

            'VERIFICA SE A QUANTIDADE DE CÓDIGOS DE RESGATE NECESSÁRIOS FOI INFORFMADA
            Select Case (frmFecharVenda.tbCashback.Rows(0).Item("UtilizacaoMultipla"))

                Case 1  'OPCIONAL

                Case 2  'OBRIGATÓRIO - TODOS
                    ' Example: with three rows and two codes typed, rule 2 rejects the entry.
                    If wn_linha <> (frmFecharVenda.tbCashback.Rows.Count()) Then
                        mensagem("Atenção!", "Todos os códigos de resgate devem ser informados.")
                        Return False
                    End If

                Case 3  'ALTERNATIVO
                    ' With rule 3, typing two codes is rejected even if both are correct.
                    If wn_linha <> 1 Then
                        mensagem("Atenção!", "Informe apenas o código de resgate que o cliente deseja usar.")
                        Return False
                    End If

            End Select

            'VERIFICA SE OS CÓDIGOS INFORMADOS SÃO VÁLIDOS
            For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
                With frmFecharVenda.tbCashback.Rows(i)

                    If .Item("codigoresgate") <> "" Then
                        ' A typed code is accepted only if it is exactly equal to the row's
                        ' codigocb. The first mismatch stops the check and names the wrong code.
                        If .Item("codigoresgate") <> .Item("codigocb") Then
                            mensagem("Atenção!", "Código de Resgate informado: " & .Item("codigoresgate") & " não é válido.")
                            Return False
                        End If
                    End If

                End With
            Next

            Return True

        End If
    End Function

    ''' <summary>
    ''' Coupon check: exactly one code may be typed, and it must match that row's codigocb. Null
    ''' codes are turned into empty strings as in the cashback check.
    ''' </summary>
    Public Function consiste_campos_cupom() As Boolean
        Dim i As Integer
        Dim wn_linha As Integer = 0

        For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
            With frmFecharVenda.tbCashback.Rows(i)

                If IsDBNull(.Item("codigoresgate")) Then
                    .Item("codigoresgate") = ""
                End If

                If .Item("codigoresgate") <> "" Then
                    wn_linha += 1
                End If

            End With
        Next

        ' An empty entry and more than one code get different messages; only a count of exactly 1
        ' reaches the code comparison.
        If wn_linha = 0 Then
            mensagem("Atenção!", "Informe o código de resgate.")
            Return False
        Else

            If wn_linha > 1 Then
                mensagem("Atenção!", "Apenas um código de resgate pode ser utilizado.")
                Return False
            Else

                'VERIFICA SE OS CÓDIGOS INFORMADOS SÃO VÁLIDOS
                For i = 0 To (frmFecharVenda.tbCashback.Rows.Count - 1)
                    With frmFecharVenda.tbCashback.Rows(i)

                        If .Item("codigoresgate") <> "" Then
                            If .Item("codigoresgate") <> .Item("codigocb") Then
                                mensagem("Atenção!", "Código de Resgate informado: " & .Item("codigoresgate") & " não é válido.")
                                Return False
                            End If
                        End If

                    End With
                Next

                Return True

            End If
        End If


    End Function

    ''' <summary>
    ''' The rules dialog opens only when linha_valida accepts the current grid row.
    ''' </summary>
    Private Sub navRegras_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navRegras.LinkClicked
        If linha_valida(GridView2) = False Then
            Exit Sub
        End If
        frmCB_RegrasVenda.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the stored code for the selected row once verifica_acesso returns True, then fills it
    ''' in as if it had been typed.
    ''' </summary>
    Private Sub navVerCodigo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVerCodigo.LinkClicked

        If linha_valida(GridView2) = False Then
            Exit Sub
        End If

        'SE É COM AUTORIZAÇÃO OU SENHA DO CLIENTE
        If verifica_acesso(0, 1, False) = False Then
            Exit Sub
        End If

        ' The same wn_linhadev(GridView2) row index is used to read codigocb and to write
        ' codigoresgate, so the displayed and filled codes match.
        mensagem("Código", "Código de resgate: " & frmFecharVenda.tbCashback.Rows(wn_linhadev(GridView2)).Item("codigocb") & ".")

        'NÃO PODEMOS TROCAR O STATUS DO CÓDIGO PORQUE O FUNCIONÁRIO PODE NÃO FECHAR A VENDA QUE USOU ESTE CASHBACK

        frmFecharVenda.tbCashback.Rows(wn_linhadev(GridView2)).Item("codigoresgate") = frmFecharVenda.tbCashback.Rows(wn_linhadev(GridView2)).Item("codigocb")
    End Sub

    ''' <summary>
    ''' Closes without touching stCashback or the rows' validou flags.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
