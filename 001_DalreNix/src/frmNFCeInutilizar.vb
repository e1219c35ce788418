' Lets the user void (inutilize) an NFC-e number for a chosen emitter. On load, the emitter
' control table is filled and bound to the grid, and the form closes if that fails. On confirm,
' the selected row and number are checked. In detailed mode the emitter's CNPJ must also match the
' configured one. After the user confirms, ACBr is started, the void is requested, and the outcome
' is recorded or shown before ACBr is finalized and the form closes.
Namespace DalreNix
Public Class frmNFCeInutilizar

    Dim tbControle As New DataTable
    Private Sub frmNFCeInutilizar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If carregar_tabelas_locais() = False Then
            Me.Dispose()
        End If

        ' Starts at zero, so the user must type a number; confirm rejects any value of zero or
        ' less.
        calNota.Value = 0

    End Sub

    Public Function carregar_tabelas_locais() As Boolean

        tbControle.Rows.Clear()

        Try

            exibir_aguardando()

            ' Assigns a new table object, so the binding source is pointed at it afterwards.
            tbControle = RotinasDados.carrega_cadastro_padrao("nfce_controle", "codigo", "")

            fechar_aguardando()

            If tb_Vazia(tbControle) = True Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            NfcecontroleBindingSource.DataSource = tbControle

            Return True

        Catch ex As Exception
            ' Closes the wait indicator on failure as well, since it was opened before the load.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If linha_valida(GridView1) = False Then
            mensagem("Atenção!", "Selecione o emissor.")
            Exit Sub
        End If

        If calNota.Value <= 0 Then
            mensagem("Atenção!", "Número para inutilização inválido.")
            Exit Sub
        End If

        Dim cnpjemissor As String = tbControle.Rows(wn_linhadev(GridView1)).Item("cnpjesquema")
        Dim serie As Integer = tbControle.Rows(wn_linhadev(GridView1)).Item("serie")
        ' The void is always requested for the current date's year.
        Dim anointutil As Integer = Today.Year
        Dim caixaest As String

        ' In detailed mode, an emitter other than the configured CNPJ is refused, and the user is
        ' told which station owns that CNPJ.
        If stNFCe.NFCeDetalhada = True Then
            If cnpjemissor <> stNFCe.cnpj Then
                caixaest = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(cnpjemissor)
                mensagem("Atenção!", "CNPJ Emissor não é o configurado para o caixa. A operação deve ser realiza no caixa: " & caixaest & ".")
                Exit Sub
            End If
        End If

        If confirma("Inutilizar", "Deseja inutilizar o Nº " & calNota.Value.ToString & " do Emissor: " & cnpjemissor & " ?") = False Then
            Exit Sub
        End If

        ' On a failed start this exits without calling ACBr_Finalizar.
        If ACBr_Funcoes.ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            Exit Sub
        End If

        Dim tabRet As New DataTable

        tabRet = ACBr_Funcoes.ACBr_Inutilizar("on", anointutil, cnpjemissor, serie, calNota.Value)

        ' Only status 102 is treated as success and logged with type "I" and the returned XML; any
        ' other status shows XMotivo as an error.
        If tabRet.Rows(0).Item("CStat") = 102 Then
            incluir_nfce_canceladainutilizada_comunicacao(Today, cnpjemissor, calNota.Value, serie, "I", "", 0, tabRet.Rows(0).Item("xmlsatcancela"))
            mensagem("Inutilização", tabRet.Rows(0).Item("XMotivo"))
        Else
            erro_comum(tabRet.Rows(0).Item("XMotivo"))
        End If

        ' Finalize runs after either outcome, and then the form closes.
        ACBr_Funcoes.ACBr_Finalizar("on", stNFCe.exibirmensagens)
        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
