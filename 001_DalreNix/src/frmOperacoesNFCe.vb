' A menu form for NFC-e operations. It reprints a DANFCE from an XML file the user picks, opens
' the status form unless offline, and opens support options for one user only. carregar_arquivo
' stores the chosen path in wc_nomearquivo, which the reprint handler reads afterwards.
Imports DevExpress.XtraEditors


Namespace DalreNix
Public Class frmOperacoesNFCe

    Dim iRetMetodo As Integer
    Dim iRetMetodoString As String
    Dim rdn As New Random
    Dim wc_nomearquivo As String
    Private Sub SimpleButton28_Click(sender As Object, e As EventArgs) Handles SimpleButton28.Click

        If carregar_arquivo() = False Then Exit Sub
        If confirma("Reimpressão", "Deseja reimprimir a NFC-e " & wc_nomearquivo & " ?") = False Then Exit Sub

        Try
            ' imprimir DANFCE
            imprimir_nfce_Windows(wc_nomearquivo, "", False)

        Catch ex As Exception
            ' Any printing failure is reported through erro_comum instead of leaving the click
            ' handler.
            erro_comum(Err.Description)
        End Try

    End Sub

    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click

        If verificar_se_offline() Then
            mensagem("Atenção!", "Sistema de emissão de NFC-e está offline no momento.")
        Else
            frmNFCeStatusOperacao.ShowDialog()
        End If

    End Sub
    Function carregar_arquivo() As Boolean

        OpenFileDialog1.InitialDirectory = "C:\NFCeArquivos"
        OpenFileDialog1.Filter = "Arquivos NFCe|*.XML"
        OpenFileDialog1.FilterIndex = 2
        ' Clearing the name first means a cancelled dialog leaves it empty, which the check below
        ' treats as no file chosen.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName.ToString = "" Then Return False
        wc_nomearquivo = Trim(OpenFileDialog1.FileName)
        Return True

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub

    Private Sub cmdSuporte_Click(sender As Object, e As EventArgs) Handles cmdSuporte.Click
        ' Access depends on an exact match of the current user's description with this uppercase
        ' text.
        If stUsuario.descricao <> "VELMEREX" Then
            mensagem("Atenção!", "Opção disponível apenas para o usuário VELMEREX.")
            Exit Sub
        End If
        frmSuporteOpcoes.ShowDialog()

    End Sub
End Class
End Namespace
