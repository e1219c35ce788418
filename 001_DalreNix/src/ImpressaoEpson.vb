' Prints a SAT receipt from an XML file on a USB Epson printer. It picks the sale or cancellation
' print from the parsed file, and returns False with a message at the first failing step.
Imports DalreNix.DeclaraEpson
Namespace DalreNix
Module ImpressaoEpson
    Public Function imprimir_sat_Epson(ByVal wc_nomearquivo As String) As Boolean

        Dim x_retorno As Integer

        Dim wt_dados As New DataTable
        wt_dados = tipo_arquivo_SAT_Sweda(wc_nomearquivo)

        ' Only the first row is checked; the reader reports an unreadable file through its
        ' "leituraok" column.
        If wt_dados.Rows(0)("leituraok") = False Then
            mensagem("Atenção!", "Não foi possível ler arquivo XML.")
            Return False
        End If

        Dim wt_cancelamento As Boolean = wt_dados.Rows(0)("cancelamento")
        Dim wc_QRCode As String = wt_dados.Rows(0)("qrcode")

        x_retorno = EPSON_IniciaPorta("USB")
        If x_retorno <> 1 Then
            mensagem("Atenção!", "Não foi possível estabelecer comunicação com a impressora.")
            Return False
        End If

        ' The cancellation print also takes the QR code read from the file, while the sale print
        ' takes only the file name.
        If wt_cancelamento = True Then
            x_retorno = EPSON_SAT_Imprimir_Cancelamento(wc_nomearquivo, wc_QRCode, "N")
        Else
            x_retorno = EPSON_SAT_Imprimir(wc_nomearquivo, "C")
        End If

        ' A return of 1 means success; after a failed print the port is still closed, ignoring any
        ' close error, before returning False.
        If x_retorno <> 1 Then
            Try
                x_retorno = EPSON_FechaPorta()
            Catch ex As Exception
            End Try

            mensagem("Atenção!", "Não foi possível imprimir Cupom.")
            Return False
        End If

        x_retorno = EPSON_FechaPorta()
        If x_retorno <> 1 Then
            mensagem("Atenção!", "Não foi possível fechar comunicação com a impressora.")
            Return False
        End If

        Return True
    End Function
End Module
End Namespace
