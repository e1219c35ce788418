' Runs four operations on the store's SAT fiscal device: cancelling the last electronic fiscal
' coupon, reprinting it, reprinting an XML file the user picks, and a communication check. Each
' operation handler branches on the global wn_fabricante code. Codes 2 and 5 go to Daruma
' routines, and codes 6 to 11 go to DeclaraSweda, DeclaraTanca, DeclaraDimep or DeclaraBema native
' calls whose returned pointers are read as ANSI text. Before last-coupon fields are read, the
' matching atualiza_variaveis routine is called. Exceptions are reported through erro_comum rather
' than propagated.
Imports DalreNix.BemaFI32Class
Imports DalreNix.DeclaraDarumaFrameWork
Namespace DalreNix
Public Class frmOperacoesSAT

    ''' <summary>
    ''' Holds the integer return code of the Bematech and Daruma calls, which TrataRetornoDaruma
    ''' then checks.
    ''' </summary>
    Dim iRetMetodo As Integer
    ''' <summary>
    ''' Holds the text returned by the native Sweda, Tanca, Dimep and Bema calls after it is copied
    ''' out of the returned pointer.
    ''' </summary>
    Dim iRetMetodoString As String
    ''' <summary>
    ''' One Random instance serves the whole form, so each native call gets the next value of a
    ''' single sequence rather than a freshly seeded one.
    ''' </summary>
    Dim rdn As New Random()
    ''' <summary>
    ''' Shared path of the coupon XML to print, written by carregar_arquivo or by the reprint-last
    ''' handler and read by the print routines.
    ''' </summary>
    Dim wc_nomearquivo As String

    Private Sub frmOperacoesSAT_Load(sender As System.Object,
                   e As System.EventArgs) Handles MyBase.Load

        ' Under the integrated-cancellation rule, only the VELMEREX user may cancel. Without the
        ' rule, every user may cancel.
        If stLoja.cancelamentointegrado = "S" Then
            If stUsuario.descricao = "VELMEREX" Then 'só PODE CANCELAR SE FOI VENDA VELMEREX NO PDV
                cmdCancela.Enabled = True
            Else
                cmdCancela.Enabled = False
            End If
        Else
            cmdCancela.Enabled = True
        End If


    End Sub


    ''' <summary>
    ''' Cancels the last coupon after user confirmation. For the native-library branches it also
    ''' keeps a local record so an already-cancelled coupon is not sent again.
    ''' </summary>
    Private Sub SimpleButton31_Click(sender As System.Object,
                   e As System.EventArgs) Handles cmdCancela.Click

        If confirma("Cancelamento", "Confirma cancelamento do último Cupom Fiscal Eletrônico emitido ?") = False Then Exit Sub

        ' Branches are exclusive. A code not listed (for example 3 or 4) matches no case, and the
        ' handler ends without doing anything.
        Select Case wn_fabricante
            Case 1
                Try
                    iRetMetodo = Bematech_FI_CancelaCupom()
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            ' The Daruma branch reports success only when TrataRetornoDaruma accepts the return
            ' code. Otherwise it exits silently, leaving any message to that routine.
            Case 2, 5
                Try
                    iRetMetodo = tCFeCancelar_SAT_Daruma()

                    If TrataRetornoDaruma(iRetMetodo) = False Then
                        Exit Sub
                    Else
                        mensagem("Cancelar", "Cancelamento efetuado com sucesso!")
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 6, 7
                ' The Sweda refresh runs before any stSweda field is read, and a False result
                ' stops the cancellation before anything is sent to the device.
                If atualiza_variaveis_sweda() = False Then
                    Exit Sub
                End If

                ' A last-coupon type of "C" marks it as already cancelled, so the user is told and
                ' no cancel request is issued.
                If stSweda.tipoultimosat = "C" Then
                    mensagem("Atenção!", "Último cupom já foi cancelado.")
                Else
                    Try
                        ' The cancellation XML is built from the key of the last sale kept in
                        ' stSweda.ultimosat, which is also passed to the device call below.
                        Dim pcha_xml_cancelamento As String = retorna_xml_cancelamento_Sweda(stSweda.ultimosat)

                        ' rdn.Next(999999) yields a value from 0 to 999998 as the first argument.
                        ' PtrToStringAnsi copies the native result into a .NET string before it is
                        ' checked.
                        iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraSweda.CancelarUltimaVenda(rdn.Next(999999), stSweda.codigoativacao, stSweda.ultimosat, pcha_xml_cancelamento))

                        ' The False, True flags differ from the status check, which passes True,
                        ' True.
                        If TrataRetornoSweda(iRetMetodoString, False, True) = False Then
                            Exit Sub
                        Else

                            ' Runs only after the return is accepted. It passes "C" so the stored
                            ' record reflects the cancellation, which makes a second press hit the
                            ' "already cancelled" branch above.
                            sweda_grava_imprime_atualiza(iRetMetodoString, "C", "")
                            mensagem("Cancelar", "Cancelamento efetuado com sucesso!")
                        End If
                    Catch ex As Exception
                        erro_comum(Err.Description)
                    End Try

                End If
            ' Same sequence as the Sweda branch, using the Tanca structure, XML builder, library
            ' and return handler.
            Case 8, 9
                If atualiza_variaveis_tanca() = False Then
                    Exit Sub
                End If

                If stTanca.tipoultimosat = "C" Then
                    mensagem("Atenção!", "Último cupom já foi cancelado.")
                Else
                    Try
                        Dim pcha_xml_cancelamento As String = retorna_xml_cancelamento_Tanca(stTanca.ultimosat)

                        iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraTanca.CancelarUltimaVenda(rdn.Next(999999), stTanca.codigoativacao, stTanca.ultimosat, pcha_xml_cancelamento))

                        If TrataRetornoTanca(iRetMetodoString, False, True) = False Then
                            Exit Sub
                        Else

                            tanca_grava_imprime_atualiza(iRetMetodoString, "C", "")
                            mensagem("Cancelar", "Cancelamento efetuado com sucesso!")
                        End If
                    Catch ex As Exception
                        erro_comum(Err.Description)
                    End Try

                End If
            ' Same refresh, cancelled-check, cancel, validate, then record-and-print sequence,
            ' using the Dimep counterparts.
            Case 10
                If atualiza_variaveis_Dimep() = False Then
                    Exit Sub
                End If

                If stDimep.tipoultimosat = "C" Then
                    mensagem("Atenção!", "Último cupom já foi cancelado.")
                Else
                    Try
                        Dim pcha_xml_cancelamento As String = retorna_xml_cancelamento_Dimep(stDimep.ultimosat)

                        iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraDimep.CancelarUltimaVenda(rdn.Next(999999), stDimep.codigoativacao, stDimep.ultimosat, pcha_xml_cancelamento))

                        If TrataRetornoDimep(iRetMetodoString, False, True) = False Then
                            Exit Sub
                        Else

                            Dimep_grava_imprime_atualiza(iRetMetodoString, "C", "")
                            mensagem("Cancelar", "Cancelamento efetuado com sucesso!")
                        End If
                    Catch ex As Exception
                        erro_comum(Err.Description)
                    End Try

                End If
            ' Same sequence again, using the Bema counterparts.
            Case 11
                If atualiza_variaveis_Bema() = False Then
                    Exit Sub
                End If

                If stBema.tipoultimosat = "C" Then
                    mensagem("Atenção!", "Último cupom já foi cancelado.")
                Else
                    Try
                        Dim pcha_xml_cancelamento As String = retorna_xml_cancelamento_Bema(stBema.ultimosat)

                        iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraBema.CancelarUltimaVenda(rdn.Next(999999), stBema.codigoativacao, stBema.ultimosat, pcha_xml_cancelamento))

                        If TrataRetornoBema(iRetMetodoString, False, True) = False Then
                            Exit Sub
                        Else

                            Bema_grava_imprime_atualiza(iRetMetodoString, "C", "")
                            mensagem("Cancelar", "Cancelamento efetuado com sucesso!")
                        End If
                    Catch ex As Exception
                        erro_comum(Err.Description)
                    End Try

                End If
        End Select

    End Sub

    ''' <summary>
    ''' Reprints the last coupon. Daruma reprints through its own routine, while the other branches
    ''' rebuild the XML path from the saved folder and last sale key and print that file.
    ''' </summary>
    Private Sub SimpleButton29_Click(sender As System.Object,
                   e As System.EventArgs) Handles SimpleButton29.Click
        If confirma("Reimpressão", "Confirma reimpressão do último Cupom Fiscal Eletrônico emitido ?") = False Then Exit Sub

        Select Case wn_fabricante
            Case 1
            Case 2, 5
                Try
                    iRetMetodo = iReimprimirUltimoCFe_SAT_Daruma()

                    If TrataRetornoDaruma(iRetMetodo) = False Then
                        Exit Sub
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 6
                If atualiza_variaveis_sweda() = False Then
                    Exit Sub
                End If
                Try
                    ' The path is folder, backslash, key and ".xml". With pastasat "C:\SAT" and
                    ' ultimosat "K1" it becomes "C:\SAT\K1.xml".
                    wc_nomearquivo = stSweda.pastasat & "\" & stSweda.ultimosat + ".xml"
                    ' Codes 6 and 8 print through imprimir_sat_Epson, while 7, 9, 10 and 11 use
                    ' imprimir_sat_Windows with an empty second argument.
                    imprimir_sat_Epson(wc_nomearquivo)
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 7
                If atualiza_variaveis_sweda() = False Then
                    Exit Sub
                End If
                Try
                    wc_nomearquivo = stSweda.pastasat & "\" & stSweda.ultimosat + ".xml"
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 8
                If atualiza_variaveis_tanca() = False Then
                    Exit Sub
                End If
                Try
                    wc_nomearquivo = stTanca.pastasat & "\" & stTanca.ultimosat + ".xml"
                    imprimir_sat_Epson(wc_nomearquivo)
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 9
                If atualiza_variaveis_tanca() = False Then
                    Exit Sub
                End If
                Try
                    wc_nomearquivo = stTanca.pastasat & "\" & stTanca.ultimosat + ".xml"
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 10
                If atualiza_variaveis_Dimep() = False Then
                    Exit Sub
                End If
                Try
                    wc_nomearquivo = stDimep.pastasat & "\" & stDimep.ultimosat + ".xml"
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 11
                If atualiza_variaveis_Bema() = False Then
                    Exit Sub
                End If
                Try
                    wc_nomearquivo = stBema.pastasat & "\" & stBema.ultimosat + ".xml"
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' Reprints a coupon XML chosen by the user. The path comes from carregar_arquivo, so no
    ''' atualiza_variaveis refresh is needed here.
    ''' </summary>
    Private Sub SimpleButton28_Click(sender As System.Object,
                   e As System.EventArgs) Handles SimpleButton28.Click
        ' carregar_arquivo must run first because it sets wc_nomearquivo, which the confirmation
        ' text and every branch below use.
        If carregar_arquivo() = False Then Exit Sub

        If confirma("Reimpressão", "Deseja reimprimir o Cupom SAT " & wc_nomearquivo & " ?") = False Then Exit Sub

        Select Case wn_fabricante
            Case 1
            Case 2, 5
                Try
                    ' Daruma receives the chosen path with 1 as its second argument, and its
                    ' return code is checked the same way as in the other Daruma calls.
                    iRetMetodo = iImprimirCFe_SAT_Daruma(wc_nomearquivo, 1)

                    If TrataRetornoDaruma(iRetMetodo) = False Then
                        Exit Sub
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 6
                Try
                    imprimir_sat_Epson(wc_nomearquivo)
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 7
                Try
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 8
                Try
                    imprimir_sat_Epson(wc_nomearquivo)
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 9
                Try
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 10
                Try
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 11
                Try
                    imprimir_sat_Windows(wc_nomearquivo, "")
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Checks communication with the device without asking for confirmation. The success message
    ''' appears only when the vendor's return handler accepts the result.
    ''' </summary>
    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click

        Select Case wn_fabricante
            Case 1
            Case 2, 5
                Try
                    iRetMetodo = rVerificarComunicacao_SAT_Daruma()

                    If TrataRetornoDaruma(iRetMetodo) = False Then
                        Exit Sub
                    Else
                        mensagem("Status", "Comunicação com o SAT bem sucedida!")
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 6, 7
                Try

                    ' Each vendor branch calls ConsultarSAT with a new random value and converts
                    ' the returned pointer to text before validating it.
                    iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraSweda.ConsultarSAT(rdn.Next(999999)))

                    ' The True, True flags differ from the cancellation calls, which pass False,
                    ' True.
                    If TrataRetornoSweda(iRetMetodoString, True, True) = False Then
                        Exit Sub
                    Else
                        mensagem("Status", "Comunicação com o SAT bem sucedida!")
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 8, 9
                Try

                    iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraTanca.ConsultarSAT(rdn.Next(999999)))

                    If TrataRetornoTanca(iRetMetodoString, True, True) = False Then
                        Exit Sub
                    Else
                        mensagem("Status", "Comunicação com o SAT bem sucedida!")
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 10
                Try

                    iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraDimep.ConsultarSAT(rdn.Next(999999)))

                    If TrataRetornoDimep(iRetMetodoString, True, True) = False Then
                        Exit Sub
                    Else
                        mensagem("Status", "Comunicação com o SAT bem sucedida!")
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
            Case 11
                Try

                    iRetMetodoString = Runtime.InteropServices.Marshal.PtrToStringAnsi(DeclaraBema.ConsultarSAT(rdn.Next(999999)))

                    If TrataRetornoBema(iRetMetodoString, True, True) = False Then
                        Exit Sub
                    Else
                        mensagem("Status", "Comunicação com o SAT bem sucedida!")
                    End If
                Catch ex As Exception
                    erro_comum(Err.Description)
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Lets the user pick a coupon XML file. It returns True and stores the trimmed path in
    ''' wc_nomearquivo only when a file was chosen.
    ''' </summary>
    Function carregar_arquivo() As Boolean

        ' The dialog opens in C:\SAT and lists only files matching *.XML.
        Me.OpenFileDialog1.InitialDirectory = "C:\SAT"

        Me.OpenFileDialog1.Filter =
          "Arquivos SAT|*.XML"
        Me.OpenFileDialog1.FilterIndex = 2
        ' The file name is cleared before showing the dialog, so cancelling leaves it empty and
        ' the check below returns False. Any earlier path stored in wc_nomearquivo is kept
        ' unchanged.
        Me.OpenFileDialog1.FileName = ""
        'Mostra o controle para podermos localiza o arquivo XML
        Me.OpenFileDialog1.ShowDialog()
        ' The dialog's result is not read. Whether a file was chosen is decided solely by the file
        ' name being non-empty.
        If Me.OpenFileDialog1.FileName.ToString = "" Then
            Return False
        Else
            wc_nomearquivo = Trim(Me.OpenFileDialog1.FileName)
            Return True
        End If
    End Function

    ''' <summary>
    ''' Closes the form by disposing it, which also releases its controls.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
