''' <summary>
''' Shared helpers for the forms: a waiting splash, modal message and confirmation dialogs, opening
''' and closing the shared store connection, DataSet table reset, zero-padded number and date text,
''' grid focus checks, and modulo-11 check digits. The dialog helpers write the public message
''' fields before opening the form, so those fields hold the last call's values. format_data builds
''' on strzeron. The digits gerar_digitos_modulo11 produces are exactly those Valida_licenca
''' accepts, and Valida_Modulo_11_Geral with lengths 8 and 2 computes the same digits.
''' </summary>
Module Rotinas
    Public Function exibir_aguardando() As Boolean
        Try
            ' Any exception is swallowed and True is returned regardless, so the result carries no
            ' status; pair each call with fechar_aguardando.
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(frmAguardando))
        Catch ex As Exception
        End Try
        Return True
    End Function
    Public Function fechar_aguardando() As Boolean
        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        Catch ex As Exception
        End Try
        Return True
    End Function
    Public Function tb_Vazia(ByVal tbEntrada As DataTable) As Boolean
        Dim wl_resultado As Boolean = False
        ' Only columns are counted: a table cleared by criar_tabela keeps its columns and is not
        ' reported empty, and a Nothing table throws.
        If tbEntrada.Columns.Count = 0 Then
            wl_resultado = True
        End If
        Return wl_resultado
    End Function
    Public Function format_data(ByVal wd_data As Date) As String
        ' Each part is padded through strzeron to 2, 2 and 4 digits, so day 5 of month 3 begins as
        ' 05/03/.
        Return strzeron(wd_data.Day, 2) & "/" & strzeron(wd_data.Month, 2) & "/" & strzeron(wd_data.Year, 4)
    End Function
    ''' <summary>
    ''' True means the key should be rejected. Digits and backspace (code 8) give False. Code 46
    ''' passes the first test, but it is the period, so the inner check still returns True.
    ''' </summary>
    Public Function so_numeros_dev(ByVal mye As KeyPressEventArgs, ByVal mytext As DevExpress.XtraEditors.TextEdit) As Boolean

        'Rotina criada para permitir apenas numeros em certos campos'
        If Not Char.IsNumber(mye.KeyChar) And Not Convert.ToInt32(mye.KeyChar) = 8 And Not Convert.ToInt32(mye.KeyChar) = 46 Then

            Return True
        Else
            If mye.KeyChar = "." Then
                Return True
            End If
            Return False

        End If

    End Function

    Public Function erro_comum(ByVal wc_corpo As String) As Boolean

        ' The shared message fields are written before ShowDialog, which blocks until the dialog
        ' closes.
        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = "Erro"
        wc_mensagem_cor = "vermelho"
        frmMensagem.ShowDialog()

        Return True

    End Function

    Public Function mensagem(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean

        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        wc_mensagem_cor = "azul"
        frmMensagem.ShowDialog()

        Return True

    End Function

    Public Function confirma(ByVal wc_titulo As String, ByVal wc_corpo As String) As Boolean

        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = wc_titulo
        ' This reset keeps an answer from an earlier dialog from carrying over. If nothing sets
        ' the field during the dialog, the result is False.
        wl_mensagem_confirma = False
        wc_mensagem_cor = "azul"
        frmConfirma.ShowDialog()

        Return wl_mensagem_confirma

    End Function

    Public Function erro_comum_local(ByVal wc_corpo As String) As Boolean

        ' The shared store connection is closed before the modal error waits for the user.
        If cnLoja.State = ConnectionState.Open Then
            cnLoja.Close()
        End If

        wc_mensagem_corpo = wc_corpo
        wc_mensagem_titulo = "Erro"
        wc_mensagem_cor = "vermelho"
        frmMensagem.ShowDialog()

        Return True

    End Function

    Public Function abrir_cnLoja()

        ' Open is skipped when the connection is already open. Exceptions from Open propagate, so
        ' True only comes back after success.
        If cnLoja.State <> ConnectionState.Open Then
            cnLoja.Open()
        End If

        Return True

    End Function
    Public Function fechar_cn(ByRef localCN As SqlClient.SqlConnection) As Boolean

        If localCN.State = ConnectionState.Open Then
            localCN.Close()
        End If

        Return True

    End Function
    Public Function criar_tabela(ByVal wc_nometabela As String, ByVal dsAux As DataSet) As Boolean

        ' An existing table keeps its columns and loses only its rows. A missing one is added
        ' empty under that name, so afterwards the table exists in dsAux.
        If dsAux.Tables.Contains(wc_nometabela) Then
            dsAux.Tables(wc_nometabela).Clear()
        Else
            Dim tbNova As New DataTable
            tbNova.TableName = wc_nometabela
            dsAux.Tables.Add(tbNova)
        End If

        Return True

    End Function

    Public Function strzeron(ByVal wc_var As Int64, ByVal wn_len As Byte)

        Dim wn_i As Byte
        Dim wc_aux As String = ""

        wn_i = wn_len - Len(Trim(Str(wc_var)))

        ' Adds one zero per missing digit; Trim strips the sign space Str adds. For 7 with length
        ' 2, Len("7") is 1, so one zero is added, giving 07.
        For wn_i = 1 To wn_len - Len(Trim(Str(wc_var)))
            wc_aux = wc_aux & "0"
        Next

        Return wc_aux & Trim(wc_var)

    End Function

    Public Function wn_linhadev(ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView) As Integer

        ' The focused handle follows the grid's sort and filter, while the result indexes the
        ' bound source; check linha_valida first.
        Return griddev.GetDataSourceRowIndex(griddev.FocusedRowHandle) 'pega a linha lógica' - a linha verdade'

    End Function

    Public Function linha_valida(ByVal griddev As DevExpress.XtraGrid.Views.Grid.GridView) As Boolean

        If griddev.RowCount = 0 Then
            Return False
        ElseIf griddev.FocusedRowHandle < 0 Then
            Return False
        End If

        Return True

    End Function

    Public Function Valida_licenca(ByVal licenca As String) As Boolean

        Dim wn_len As Integer = Len(licenca)
        Dim wn_i As Integer
        Dim wn_soma As Integer
        Dim wn_digito1 As Integer
        Dim wn_digito2 As Integer

        ' Eight base characters plus two check digits. Val of a non-digit gives 0, so letters
        ' count as zero in the sums.
        If wn_len <> 10 Then
            Return False
        End If

        wn_soma = 0

        For wn_i = 1 To 8
            ' Weights run from 9 down to 2. For 12345678 the sum is 156; 156 mod 11 is 2, so the
            ' first digit is 11 - 2 = 9.
            wn_soma = wn_soma + (Val(Mid(licenca, wn_i, 1)) * (10 - wn_i))
        Next

        ' The subtraction is the remainder of the sum divided by 11; results of 10 or 11
        ' (remainder 1 or 0) become 0.
        wn_digito1 = 11 - (wn_soma - (Int(wn_soma / 11) * 11))

        If wn_digito1 = 10 Or wn_digito1 = 11 Then
            wn_digito1 = 0
        End If

        If wn_digito1 <> Val(Mid(licenca, 9, 1)) Then
            Return False
        End If

        wn_soma = 0
        For wn_i = 1 To 9
            ' This pass takes nine characters, the first check digit included, with weights 10
            ' down to 2. For 123456789 the sum is 210 and the remainder is 1, giving 10, which
            ' maps to 0; so 1234567890 is valid.
            wn_soma = wn_soma + (Val(Mid(licenca, wn_i, 1)) * (11 - wn_i))
        Next

        wn_digito2 = 11 - (wn_soma - (Int(wn_soma / 11) * 11))

        If wn_digito2 = 10 Or wn_digito2 = 11 Then
            wn_digito2 = 0
        End If

        If wn_digito2 <> Val(Mid(licenca, 10, 1)) Then
            Return False
        End If

        Return True

    End Function

    Public Function gerar_digitos_modulo11(ByVal licenca_incompleta As String) As String

        Dim wn_i As Integer
        Dim wn_soma As Integer
        Dim wn_digito1 As Integer
        Dim wn_digito2 As Integer

        wn_soma = 0
        For wn_i = 1 To 8
            wn_soma = wn_soma + (Val(Mid(licenca_incompleta, wn_i, 1)) * (10 - wn_i))
        Next

        wn_digito1 = 11 - (wn_soma - (Int(wn_soma / 11) * 11))

        If wn_digito1 = 10 Or wn_digito1 = 11 Then
            wn_digito1 = 0
        End If

        ' The digit is appended before the second sum so that it sits at position 9; this needs
        ' exactly 8 input characters. For 12345678 the function returns 90.
        licenca_incompleta = licenca_incompleta & wn_digito1

        wn_soma = 0
        For wn_i = 1 To 9
            wn_soma = wn_soma + (Val(Mid(licenca_incompleta, wn_i, 1)) * (11 - wn_i))
        Next

        wn_digito2 = 11 - (wn_soma - (Int(wn_soma / 11) * 11))

        If wn_digito2 = 10 Or wn_digito2 = 11 Then
            wn_digito2 = 0
        End If

        Return wn_digito1 & wn_digito2

    End Function

    Public Function Valida_Modulo_11_Geral(ByVal wc_string As String, ByVal wn_tamanho As Integer, ByVal wn_qtd As Integer) As Boolean
        Dim resto As Integer
        Dim calc As Integer
        Dim strw As String
        Dim cnpj As String = ""
        Dim fim, conta, i, multip As Integer

        'tamanho de cnpj cpf indetificador e codigo da loja'

        strw = Mid(wc_string, 1, wn_tamanho) 'validando cnpj com 14 digitos'


        If Len(wc_string) <> (wn_tamanho + wn_qtd) Then '14 digitos + 2 digitos'
            Return False
        End If


        For i = 1 To wn_qtd
            calc = 0
            multip = 2
            fim = Len(strw)
            For conta = 1 To fim
                ' Weights run from the current length + 1 down to 2, and each pass adds the new
                ' digit to strw; 8 and 2 reproduce Valida_licenca.
                calc = calc + (Val(Mid(strw, conta, 1)) * (fim + 2 - conta))
            Next conta
            resto = 11 - (calc - (Int(calc / 11) * 11))
            If resto = 10 Or resto = 11 Then
                resto = 0
            End If
            strw = strw & Trim(Str(resto))
            cnpj = cnpj & Trim(Str(resto))
        Next i
        '.... Calculo executado.... Verificando se tem erro
        If cnpj <> Mid(wc_string, wn_tamanho + 1, wn_qtd) Then
            Return False
        End If

        Return True

    End Function

    Public Function serial_hd_obsoleto() As String

        Dim wc_serial As String = ""

        Dim query As New Management.ObjectQuery("SELECT * FROM Win32_LogicalDisk WHERE Name = 'C:'")
        Dim searcher As Management.ManagementObjectSearcher = New Management.ManagementObjectSearcher(query)
        ' Only the first WMI result for drive C: is read; if no disk matches, an empty string is
        ' returned.
        For Each disk As Management.ManagementObject In searcher.Get()
            wc_serial = disk("VolumeSerialNumber").ToString()
            Exit For
        Next

        Return wc_serial

    End Function

End Module
