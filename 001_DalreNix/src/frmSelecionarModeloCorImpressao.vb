' Builds a checklist of the distinct model/colour codes found in frmPedidos.tbReceber, each with
' its summed quantity, so the user can choose which ones to print labels for. On load the
' selecionar_modelos table is rebuilt from tbReceber. Confirming removes every unchecked code's
' rows from tbReceber, sets VariaveisPublicas.wl_confirma and disposes the form. Cancelling only
' disposes. contar_marcados reads the same checklist to total the checked quantities.
Namespace DalreNix
Public Class frmSelecionarModeloCorImpressao

    ''' <summary>
    ''' 512 is the Win32 class style that disables the window's close button, so the form can only
    ''' be left through its own buttons.
    ''' </summary>
    Const CP_NOCLOSE_BUTTON = 512
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' OR adds the style while keeping the class styles the base form already set.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmSelecionarModeloCorImpressao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wn_linha As Integer
        Dim wn_linha_auxiliar As Integer
        Dim wl_existe As Boolean
        Dim wn_numero As Integer

        ' Cleared first so that reopening the form does not add the codes a second time.
        DsRecebimento.selecionar_modelos.Rows.Clear()
        'carrega matriz de modelos/cor
        For wn_linha = 0 To frmPedidos.tbReceber.Rows.Count - 1
            'exibe somente ainda não selecionados
            wl_existe = True
            ' Linear scan of the entries added so far; a code already listed marks the row as a
            ' duplicate.
            For wn_linha_auxiliar = 0 To DsRecebimento.selecionar_modelos.Rows.Count - 1
                With DsRecebimento.selecionar_modelos.Rows(wn_linha_auxiliar)
                    ' Both sides are Object, so the comparison is late-bound at run time.
                    If frmPedidos.tbReceber.Rows(wn_linha)("cod_modelocor") = .Item("cod_modelocor") Then
                        wl_existe = False
                        Exit For
                    End If
                End With
            Next
            '
            If wl_existe Then
                DsRecebimento.selecionar_modelos.Rows.Add()
                With DsRecebimento.selecionar_modelos.Rows(DsRecebimento.selecionar_modelos.Rows.Count - 1)
                    .Item("cod_modelocor") = frmPedidos.tbReceber.Rows(wn_linha)("cod_modelocor")
                    ' Each entry starts unchecked.
                    .Item("ok") = False
                    .Item("marca") = frmPedidos.tbReceber.Rows(wn_linha)("marca")

                    .Item("modelo") = frmPedidos.tbReceber.Rows(wn_linha)("modelo")
                    .Item("cor") = frmPedidos.tbReceber.Rows(wn_linha)("cor")

                End With
            End If
        Next
        'quantidades
        For wn_linha = 0 To DsRecebimento.selecionar_modelos.Rows.Count - 1
            With DsRecebimento.selecionar_modelos.Rows(wn_linha)
                ' Sums qtde over every tbReceber row with this code, e.g. codes 7, 7, 9 with qtde
                ' 2, 3, 1 give 5 for code 7 and 1 for code 9.
                wn_numero = 0
                For wn_linha_auxiliar = 0 To frmPedidos.tbReceber.Rows.Count - 1
                    If .Item("cod_modelocor") = frmPedidos.tbReceber.Rows(wn_linha_auxiliar)("cod_modelocor") Then
                        wn_numero = wn_numero + frmPedidos.tbReceber.Rows(wn_linha_auxiliar)("qtde")
                    End If
                Next
                '
                .Item("qtde") = wn_numero
            End With
        Next

    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        Dim wn_linha As Integer
        Dim wl_existe As Boolean

        wl_existe = False
        For wn_linha = 0 To DsRecebimento.selecionar_modelos.Rows.Count - 1
            With DsRecebimento.selecionar_modelos.Rows(wn_linha)
                If .Item("ok") = True Then
                    wl_existe = True
                    Exit For
                End If
            End With
        Next

        ' Without at least one checked entry nothing is deleted, the flag stays unset and the form
        ' stays open.
        If wl_existe = False Then
            Rotinas.mensagem("Atenção!", "Selecione pelo menos um Modelo/Cor para impressão das etiquetas.")
            Exit Sub
        End If
        'deletar não selecionados
        For wn_linha = 0 To DsRecebimento.selecionar_modelos.Rows.Count - 1
            With DsRecebimento.selecionar_modelos.Rows(wn_linha)
                If .Item("ok") = False Then
                    ' Rows are removed from tbReceber, not from the checklist, so this loop's
                    ' indexes stay valid.
                    Me.deletar_nao_marcados(.Item("cod_modelocor"))
                End If
            End With
        Next

        'confirma seleções
        VariaveisPublicas.wl_confirma = True

        'sair
        Me.Dispose()
    End Sub

    Public Function deletar_nao_marcados(ByVal wn_codmodelocor As Integer) As Boolean
        Dim wn_linha As Integer

        ' Walks backwards because Delete on a newly added row removes it at once, which would
        ' shift the later indexes.
        For wn_linha = frmPedidos.tbReceber.Rows.Count - 1 To 0 Step -1
            With frmPedidos.tbReceber.Rows(wn_linha)
                If .Item("cod_modelocor") = wn_codmodelocor Then
                    'deletar
                    .Delete()
                End If
            End With
        Next
        'commit delete
        frmPedidos.tbReceber.AcceptChanges()

        ' The result is always True.
        Return True
    End Function
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Closes without touching wl_confirma or tbReceber.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Totals the qtde of the checked entries, not the number of entries, and starts from the
    ''' Integer default of 0.
    ''' </summary>
    Public Function contar_marcados() As Integer
        Dim wn_quantidade As Integer
        Dim wn_linha As Integer

        For wn_linha = 0 To DsRecebimento.selecionar_modelos.Rows.Count - 1
            With DsRecebimento.selecionar_modelos.Rows(wn_linha)
                If .Item("ok") = True Then
                    wn_quantidade = wn_quantidade + .Item("qtde")
                End If
            End With
        Next
        'retornar
        Return wn_quantidade
    End Function
End Class
End Namespace
