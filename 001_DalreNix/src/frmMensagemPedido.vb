' Fills a read-only message box when the form loads. If the order's general or store notice is
' set, it shows those notices. Otherwise it shows every "obs" value from the "avisos" table of
' frmReceberConciliado's dataset. Each text is trimmed, and texts are separated by a blank line.
' The button disposes the form.
Namespace DalreNix
Public Class frmMensagemPedido
    Private Sub frmMensagemPedido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        rMensagem.Text = ""
        If stPedido.avisogeral <> "" Or stPedido.avisoloja <> "" Then
            montar_texto_variaveisaviso()
        Else
            montar_texto_variaveisconciliaXML()
        End If
    End Sub


    Function montar_texto_variaveisaviso() As Boolean

        If stPedido.avisogeral <> "" Then
            If stPedido.avisoloja <> "" Then
                rMensagem.Text = Trim(stPedido.avisogeral) + vbCrLf + vbCrLf + Trim(stPedido.avisoloja)
            Else
                rMensagem.Text = Trim(stPedido.avisogeral)
            End If
        Else
            If stPedido.avisoloja <> "" Then
                rMensagem.Text = Trim(stPedido.avisoloja)
            Else
                Me.Dispose()
            End If
        End If

        Return True
    End Function


    Function montar_texto_variaveisconciliaXML() As Boolean
        Dim ii As Integer
        Dim myRow As DataRow


        For ii = 0 To frmReceberConciliado.dsLocal.Tables("avisos").Rows.Count - 1

            myRow = frmReceberConciliado.dsLocal.Tables("avisos").Rows(ii)

            ' A row's obs replaces an empty box, so blank leading rows add no separators, and
            ' later blank rows are skipped; obs "", "A", "", "B" yields "A", a blank line, "B".
            If rMensagem.Text = "" Then
                rMensagem.Text = Trim(myRow.Item("obs"))
            ElseIf Trim(myRow.Item("obs")) <> "" Then
                rMensagem.Text = rMensagem.Text + vbCrLf + vbCrLf + Trim(myRow.Item("obs"))
            End If

            myRow = Nothing
        Next

        Return True
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
