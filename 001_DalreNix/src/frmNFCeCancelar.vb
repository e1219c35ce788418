' Cancels an issued NFC-e from a form. On load it fills the emitter grid from the local
' nfce_controle table, disposing the form if that fails, and prefills the access key, number and
' value from the stNFCe test fields. On confirm it checks the selected emitter, key, number and
' value and asks the user. It then initialises ACBr, requests the cancellation, records the
' cancellation on success, finalises ACBr and closes the form.
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Caching
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Export.Xl

Namespace DalreNix
Public Class frmNFCeCancelar

    ''' <summary>
    ''' Emitter rows loaded from nfce_controle, bound to the grid; cmdConfirma reads cnpjesquema and
    ''' serie from the row that matches the grid selection.
    ''' </summary>
    Dim tbControle As New DataTable

    Private Sub frmNFCeCancelar_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' When the table can't be loaded, the form disposes itself and returns before any field is
        ' prefilled.
        If Not carregar_tabelas_locais() Then
            Me.Dispose()
            Exit Sub
        End If

        ' Each test field may be DBNull; the fallbacks (empty key, zero number, zero value) are
        ' later rejected by cmdConfirma, so the user must type them.
        If Not IsDBNull(stNFCe.chaveacessoteste) Then
            txtChaveAcesso.Text = stNFCe.chaveacessoteste
        Else
            txtChaveAcesso.Text = ""
        End If

        If Not IsDBNull(stNFCe.numeronfeteste) Then
            calNota.Value = stNFCe.numeronfeteste
        Else
            calNota.Value = 0
        End If


        If Not IsDBNull(stNFCe.valorteste) Then
            calValor.Value = stNFCe.valorteste
        Else
            calValor.Value = 0
        End If

    End Sub

    Function carregar_tabelas_locais() As Boolean

        tbControle.Rows.Clear()

        Try

            ' The waiting indicator is closed on the normal path and again in the Catch, so an
            ' exception while loading doesn't leave it open.
            exibir_aguardando()
            tbControle = RotinasDados.carrega_cadastro_padrao("nfce_controle", "codigo", "")
            fechar_aguardando()

            ' An empty table counts as failure, because without an emitter row no CNPJ or series
            ' can be taken for the cancellation.
            If tb_Vazia(tbControle) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            NfcecontroleBindingSource.DataSource = tbControle


            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not linha_valida(Me.GridView1) Then
            mensagem("Atenção!", $"Selecione o emissor.")
            Exit Sub
        End If

        ' wn_linhadev maps the selected grid row to the tbControle row index; both CNPJ and series
        ' come from that same row.
        Dim cnpj As String = tbControle.Rows(wn_linhadev(GridView1))("cnpjesquema")
        Dim serie As Integer = tbControle.Rows(wn_linhadev(GridView1))("serie")


        ' In detailed NFC-e mode, only the CNPJ configured for this station may cancel; otherwise
        ' the message names the cash station tied to the chosen CNPJ.
        If stNFCe.NFCeDetalhada Then
            If cnpj <> stNFCe.cnpj Then

                Dim caixa_cnpj As String = AtualizarVersaoNFCe.retorna_caixaestacao_pelo_cnpj(cnpj)
                mensagem("Atenção!", "CNPJ Emissor não é o configurado para o caixa. A operação deve ser realiza no caixa: " & caixa_cnpj & ".")

                Exit Sub
            End If
        End If


        ' Spaces are stripped first, so the empty check, validation, ACBr call and stored record
        ' all use the compacted key.
        txtChaveAcesso.Text = tira_espacos(Trim(txtChaveAcesso.Text))

        If txtChaveAcesso.Text = "" Then
            mensagem("Atenção!", $"Informe a chave de acesso da NFC-e.")
            Exit Sub
        End If

        If Not validar_chaveacesso(txtChaveAcesso.Text) Then
            Exit Sub
        End If

        If calNota.Value <= 0 Then
            mensagem("Atenção!", "Número da NFC-e para cancelameto inválido.")
            Exit Sub
        End If


        If calValor.Value <= 0 Then
            mensagem("Atenção!", "Valor da NFC-e para cancelameto inválido.")
            Exit Sub
        End If

        If Not confirma("Cancelar", "Deseja cancelar a NFC-e chave de acesso: " & txtChaveAcesso.Text & " ?") Then
            Exit Sub
        End If


        Dim tb As DataTable = New DataTable

        ' ACBr must be initialised before cancelling; if that fails, nothing else runs.
        If Not ACBr_Inicializar("on", stNFCe.arquivoINI, True) Then Exit Sub

        tb = ACBr_Cancelar("on", txtChaveAcesso.Text, cnpj)

        ' Only status 135 is handled as success; any other status shows XMotivo as an error and
        ' records nothing.
        If tb.Rows(0)("CStat") = 135 Then

            Dim nfce_xmlcancela As String
            Dim nota As Integer
            Dim serienota As Integer
            Dim data As Date = Today
            Dim condpagto As String = "X"
            Dim chavenota As String = ""
            Dim valornota As Single = 0

            nfce_xmlcancela = tb.Rows(0)("xmlsatcancela")
            nota = calNota.Value
            ' The value is stored negated, for example 50.00 becomes -50.00, with today's date and
            ' payment condition "X".
            valornota = (calValor.Value * -1)

            RotinasNFCe.incluir_nfce_canceladainutilizada_comunicacao(data, cnpj, nota, serie, condpagto, txtChaveAcesso.Text, valornota, nfce_xmlcancela)

            mensagem("Cancelamento", tb.Rows(0)("XMotivo"))

        Else

            erro_comum(tb.Rows(0)("XMotivo"))

        End If

        ' Finalisation runs after both the success and rejection branches, before the form closes.
        ACBr_Finalizar("on", stNFCe.exibirmensagens)

        Me.Dispose()

    End Sub


    ''' <summary>
    ''' Strips spaces, requires exactly 44 characters, then calls validachavenfe; each failure shows
    ''' its own message and returns False.
    ''' </summary>
    Function validar_chaveacesso(ByVal wc_chaveacesso) As Boolean

        'Rotinas
        wc_chaveacesso = tira_espacos(wc_chaveacesso)

        If Len(wc_chaveacesso) <> 44 Then
            mensagem("Atenção!", $"Chave de Acesso deve conter 44 caracteres.")
            Return False
        End If

        If Not validachavenfe(wc_chaveacesso) Then
            mensagem("Atenção!", $"Chave de Acesso inválida.")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Closes the form without cancelling anything.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Me.Dispose()

    End Sub

End Class
End Namespace
