' Modal input step for an interactive TEF exchange, driven entirely by the shared stTEF state. On
' load it reads the prompt text, length limits, and the monetary and masking flags, then shows
' either a numeric control or a text box. Every button writes a code to stTEF.retorno_botao (1
' confirm, 2 back, 3 close) and disposes the form. Confirm also stores the value in
' stTEF.retorno_texto. The caller must fill stTEF before showing the form and read it afterward.
Namespace DalreNix
Public Class frmTEF_Valores

    Private Sub frmTEF_Valores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ls_texto_maiuscula As String = ""

        ' Both inputs are cleared because the same fields are reused for each prompt.
        Me.txtValor.Text = ""
        Me.calValor.Value = 0

        If stTEF.campomonetario = True Then
            Me.txtValor.Visible = False
            Me.calValor.Visible = True
        Else
            Me.txtValor.Visible = True
            Me.calValor.Visible = False
        End If

        ' Masking is forced when stTEF.ocultar is set, or when the prompt contains "SUPERVISOR" in
        ' any letter case, since the text is upper-cased before the search.
        Me.txtValor.MaxLength = stTEF.campomax
        If stTEF.ocultar = True Then
            Me.txtValor.PasswordChar = "*"
        Else
            ls_texto_maiuscula = UCase(stTEF.texto)
            If verificar_texto_existe_string(ls_texto_maiuscula, "SUPERVISOR") = True Then
                Me.txtValor.PasswordChar = "*"
            Else
                Me.txtValor.PasswordChar = ""
            End If
        End If
        Me.fraValores.Text = tira_enter(stTEF.texto, True)
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Me.txtValor.Text = Trim(Me.txtValor.Text)
        If stTEF.campomonetario = True Then
            If Me.calValor.Value < 0 Then
                mensagem("Atenção!", "Por favor, preencha corretamente o campo.")
            Else
                ' Invariant culture with "0.00" always gives a dot and two decimals, so 12.5
                ' becomes "12.50" whatever the machine locale.
                stTEF.retorno_texto = Me.calValor.Value.ToString("0.00", System.Globalization.CultureInfo.InvariantCulture)
                stTEF.retorno_botao = 1
                Me.Dispose()
            End If
        Else
            ' An empty entry is accepted. Only non-empty text shorter than stTEF.campomin is
            ' rejected: with campomin 4, "12" is refused but "" passes.
            If Me.txtValor.Text <> "" And Me.txtValor.Text.Length < stTEF.campomin Then
                Me.txtValor.Focus()

                mensagem("Atenção!", "Por favor, preencha corretamente o campo.")
            Else
                stTEF.retorno_texto = Me.txtValor.Text
                stTEF.retorno_botao = 1
                Me.Dispose()
            End If
        End If
    End Sub

    Private Sub cmdAnterior_Click(sender As Object, e As EventArgs) Handles cmdAnterior.Click
        stTEF.retorno_botao = 2
        Me.Dispose()
    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        stTEF.retorno_botao = 3
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Builds a mask with wn_casas zeros after the point and formats under the current culture. It
    ''' then swaps commas for dots; the mask has no grouping, so only the decimal separator is
    ''' affected. For example, 3.5 with 2 places under a comma-decimal culture gives "3,50", which
    ''' becomes "3.50".
    ''' </summary>
    Private Function retorna_valor_string(ByVal wn_valor As Single, ByVal wn_casas As Integer) As String
        Dim ls_texto As String = ""
        Dim ls_texto_aux As String = ""
        Dim ls_mascara As String = ""
        Dim w As Integer

        ls_mascara = "#########0."
        For w = 1 To wn_casas
            ls_mascara = ls_mascara + "0"
        Next
        ls_mascara = Trim(ls_mascara)

        ls_texto_aux = wn_valor.ToString(ls_mascara)
        For w = 1 To Len(ls_texto_aux)

            If Mid(ls_texto_aux, w, 1) = "," Then
                ls_texto = ls_texto + "."
            Else
                ls_texto = ls_texto + Mid(ls_texto_aux, w, 1)
            End If
        Next

        ls_texto = Trim(ls_texto)

        Return ls_texto
    End Function
End Class
End Namespace
