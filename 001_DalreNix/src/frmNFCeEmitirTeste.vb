' Lets the user pick an emitter row from the nfce_controle table and issue a test NFC-e for it. On
' load, tbControle is filled and bound to the grid, and the form disposes itself if that fails. On
' confirm, the selection and, in detailed mode, the CNPJ are checked, then the test emission runs
' between ACBr_Inicializar and ACBr_Finalizar.
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmNFCeEmitirTeste
    Dim tbControle As New DataTable

    Private Sub frmNFCeEmitirTeste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
        End If
    End Sub

    Public Function carregar_tabelas_locais() As Boolean
        tbControle.Rows.Clear()
        Try
            exibir_aguardando()
            tbControle = carrega_cadastro_padrao("nfce_controle", "codigo", "")
            fechar_aguardando()
            If tb_Vazia(tbControle) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                NfcecontroleBindingSource.DataSource = tbControle
                Return True
            End If
        Catch ex As Exception
            ' The waiting indicator is closed here too, so an exception from the load does not
            ' leave it open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim cnpjemissor As String, serie As Integer

        If Not linha_valida(GridView1) Then
            mensagem("Atenção!", "Selecione o emissor.")
            Exit Sub
        End If

        ' The grid's row position goes through wn_linhadev to index tbControle, so sorting or
        ' filtering the grid still reads the intended emitter.
        cnpjemissor = tbControle.Rows(wn_linhadev(GridView1))("cnpjesquema")
        serie = tbControle.Rows(wn_linhadev(GridView1))("serie")

        If stNFCe.NFCeDetalhada Then
            ' In detailed mode, emission only proceeds for the CNPJ configured for this station;
            ' otherwise the user is told which cash station owns that CNPJ.
            If cnpjemissor <> stNFCe.cnpj Then
                Dim ws_cxLocal As String
                ws_cxLocal = retorna_caixaestacao_pelo_cnpj(cnpjemissor)
                mensagem("Atenção!", "CNPJ Emissor não é o configurado para o caixa. A operação deve ser realiza no caixa: " & ws_cxLocal & ".")
                Exit Sub
            End If
        End If

        If confirma("Teste", "Deseja emitir NFC-e teste ?") = False Then
            Exit Sub
        End If

        ' If initialisation fails the form stays open and nothing is emitted, so ACBr_Finalizar
        ' only runs after a successful start.
        If ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then Exit Sub

        EmitirNFCe_TESTE()

        ACBr_Finalizar("on", stNFCe.exibirmensagens)
        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub


End Class
End Namespace
