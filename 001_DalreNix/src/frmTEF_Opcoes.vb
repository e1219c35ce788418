' Shows a radio-button choice built from the semicolon-separated text in stTEF.texto and returns
' the user's answer through stTEF. On load, criar_tabela_opcoes fills tbOpcoes, the radio group is
' sized to the row count, and one item is added per row. Each button writes a code to
' stTEF.retorno_botao (1 confirm, 2 previous, 3 close) and then disposes the form. Confirm also
' stores the chosen value in stTEF.retorno_opcao. stTEF.passoTEF is set to a new step number at
' points along the way.
Namespace DalreNix
Public Class frmTEF_Opcoes
    Private tbOpcoes As New DataTable

    Private Sub frmTEF_Opcoes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        stTEF.passoTEF = 1311

        optTEF.Properties.Items.Clear()

        '=====================================================
        'cria tabela com opções para escolher no frame
        Call criar_tabela_opcoes()
        '=====================================================

        stTEF.passoTEF = 1316

        Dim i As Integer
        Dim y As Integer

        ' Each option gets 25 pixels of height, so two options give y = 2*25-1 = 49.
        y = (tbOpcoes.Rows.Count * 25) - 1

        optTEF.Size = New Point(405, y)
        fraGrupo.Text = stTEF.titulo

        stTEF.passoTEF = 1317
        ' Rows with a null description or value are skipped, and an Add that throws is ignored
        ' while the loop goes on.
        For i = 0 To tbOpcoes.Rows.Count - 1
            Dim opt As New DevExpress.XtraEditors.Controls.RadioGroupItem
            If Not IsDBNull(tbOpcoes.Rows(i)("descricao")) Then
                If Not IsDBNull(tbOpcoes.Rows(i)("valor")) Then
                    opt.Description = tbOpcoes.Rows(i)("descricao")
                    stTEF.passoTEF = 1318
                    opt.Value = tbOpcoes.Rows(i)("valor")
                    stTEF.passoTEF = 1319
                    Try
                        optTEF.Properties.Items.Add(opt)
                    Catch ex As Exception

                    End Try
                End If
            End If
        Next i

        stTEF.passoTEF = 1320
    End Sub

    Function criar_tabela_opcoes() As Boolean
        tbOpcoes.Columns.Clear()
        tbOpcoes.Columns.Add("valor", GetType(Integer))
        tbOpcoes.Columns.Add("descricao", GetType(String))

        Dim arr_opcoes_texto() As String

        arr_opcoes_texto = stTEF.texto.Split(";"c)
        stTEF.passoTEF = 1312

        If IsArray(arr_opcoes_texto) Then
            stTEF.passoTEF = 1313

            Dim i As Integer

            ' Pieces are read in order and reading stops at the first piece whose first character
            ' is not numeric, so row i always matches piece i. For example,
            ' "1-Credito;2-Debito;Fim" gives the rows (1, "&1-Credito") and (2, "&2-Debito").
            For i = 0 To arr_opcoes_texto.Length - 1
                If Not IsDBNull(arr_opcoes_texto(i)) Then
                    If IsNumeric(Mid(arr_opcoes_texto(i), 1, 1)) Then
                        tbOpcoes.Rows.Add()
                        tbOpcoes.Rows(i)("valor") = i + 1
                        stTEF.passoTEF = 1314
                        tbOpcoes.Rows(i)("descricao") = "&" & arr_opcoes_texto(i)

                    Else
                        Exit For
                    End If
                End If
            Next
        End If

        stTEF.passoTEF = 1315

        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' EditValue is the valor of the selected item, which is the option's 1-based position in
        ' stTEF.texto.
        stTEF.retorno_opcao = optTEF.EditValue
        stTEF.retorno_botao = 1
        Me.Dispose()
    End Sub

    Private Sub cmdAnterior_Click(sender As Object, e As EventArgs) Handles cmdAnterior.Click
        stTEF.retorno_botao = 2
        Me.Dispose()
    End Sub

    Private Sub cmdFechar_Click(sender As Object, e As EventArgs) Handles cmdFechar.Click
        stTEF.retorno_botao = 3

        Me.Dispose()
    End Sub
End Class
End Namespace
