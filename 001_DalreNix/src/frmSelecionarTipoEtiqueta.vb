' A dialog lets the user pick a label type and records the choice in the shared stEtiqueta state,
' which the caller reads after the form closes. On load it sets the form's size and price frame,
' then fills the lookup from the label table according to stEtiqueta.padrao_outras. Confirming
' writes the selection fields, and cancelling clears confirma_selecao; both then dispose the form.
Namespace DalreNix
Public Class frmSelecionarTipoEtiqueta

    Dim tbEtiquetas As New DataTable

    Private Sub frmSelecionarTipoEtiqueta_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Only these three registration numbers get the taller form (213 instead of 156 high) that
        ' shows the price frame.
        If wn_registrocliente = 2048620 Or wn_registrocliente = 5000890 Or wn_registrocliente = 5001609 Then
            Me.Size = New Point(348, 213)
            fraPreco.Visible = True
        Else
            Me.Size = New Point(348, 156)
            fraPreco.Visible = False
        End If

        ' When loading fails or finds no labels, the form disposes itself without setting
        ' confirma_selecao.
        If Not (carrega_dataset()) Then
            Me.Dispose()
        Else
            RadioGroup1.EditValue = True
            optPrecoAnterior.EditValue = False
        End If

    End Sub

    ''' <summary>
    ''' "P" loads rows with ativo = 1 and preselects the store's default type, while "O" loads rows
    ''' with outras = 1 and preselects the first row's code. Any other value loads nothing and
    ''' returns True, which leaves the lookup empty. Exceptions are shown to the user and return
    ''' False.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Try

            Dim padrao_outra As String = stEtiqueta.padrao_outras

            Select Case padrao_outra

                Case "P"
                    tbEtiquetas = RotinasDados.carrega_cadastro_padrao_int("etiquetas", "ativo", 1, "codigo", "")
                    EtiquetastiposBindingSource.DataSource = tbEtiquetas

                    If tbEtiquetas.Rows.Count = 0 Then
                        Rotinas.erro_comum("Não existem etiquetas cadastradas.")
                        Return False
                    End If

                    LookUpEdit1.EditValue = stLoja.tipoetiqueta

                    Return True

                Case "O"
                    tbEtiquetas = RotinasDados.carrega_cadastro_padrao_int("etiquetas", "outras", 1, "codigo", "")
                    EtiquetastiposBindingSource.DataSource = tbEtiquetas

                    If tbEtiquetas.Rows.Count = 0 Then
                        Rotinas.erro_comum("Não existem etiquetas cadastradas.")
                        Return False
                    End If

                    LookUpEdit1.EditValue = tbEtiquetas.Rows(0)("codigo")

                    Return True

            End Select
        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
            Return False
        End Try

        Return True
    End Function

    Private Sub cmdConfirma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdConfirma.Click

        ' inicio is set before validation, so it is already 1 even when the user is sent back to
        ' choose a type.
        stEtiqueta.inicio = 1

        If LookUpEdit1.Text = "" Then
            Rotinas.mensagem("Atenção!", "Selecione o tipo de etiqueta.")
            Exit Sub
        End If

        stEtiqueta.precoanterior = optPrecoAnterior.EditValue

        If LookUpEdit1.EditValue = 1 Then
            '--> Se selecionar a etiqueta 1

            stEtiqueta.confirma = False
            ' confirma is cleared just before this dialog opens, so closing it without confirming
            ' cancels the whole selection.
            frmEscolherEtiqueta.ShowDialog()

            If Not (stEtiqueta.confirma) Then
                stEtiqueta.confirma_selecao = False
                Me.Dispose()
            Else
                stEtiqueta.confirma_selecao = True
                stEtiqueta.tipo_selecionado = LookUpEdit1.EditValue
                stEtiqueta.imprimir_cnpj = RadioGroup1.EditValue

                Me.Dispose()
            End If

        Else
            '--> Para etiquteas 2, 3, 4... sem tela de selecao de item
            stEtiqueta.confirma_selecao = True
            stEtiqueta.tipo_selecionado = LookUpEdit1.EditValue
            stEtiqueta.imprimir_cnpj = RadioGroup1.EditValue

            Me.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The cancel button marks that no selection was made and closes the form.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        stEtiqueta.confirma_selecao = False
        Me.Dispose()
    End Sub

End Class
End Namespace
