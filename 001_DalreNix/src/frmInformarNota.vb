' Lets the user type an invoice number, fetch matching payable invoices for the current store,
' pick one and pass it on to the installment form. The load handler reads the store's receipt type
' and closes the form unless it is "N" or "S". cmdAvancar_Click trims the input and calls
' carregar_notas, which replaces the shared tbSelecionaNota table and rebinds the grid.
' SimpleButton11_Click copies the selected row into stPagar, runs nota_ja_lancada and opens
' frmParcelamentoNota, closing this form only if stPagar.confirma comes back True. Both lookups
' use WebServiceLocal when wc_tipoacesso is "D" and a SOAP client pointed at wc_cnWeb otherwise.
Namespace DalreNix
Public Class frmInformarNota

    ''' <summary>
    ''' Shared between loading and selection: carregar_notas swaps in the service's table and
    ''' SimpleButton11_Click reads the chosen row from it.
    ''' </summary>
    Dim tbSelecionaNota As New DataTable

    Private Const CP_NOCLOSE_BUTTON = &H200
    'Esta função desabilita o botão fechar do formulário
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim MyCp As CreateParams = MyBase.CreateParams
            ' ORed in so the class styles already set by the base form are kept.
            MyCp.ClassStyle = MyCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return MyCp
        End Get
    End Property

    Private Sub frmInformarNota_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtNota.Text = ""

        tbSelecionaNota.Rows.Clear
        ' Binding the emptied table makes the grid start with no rows.
        SelecionanotaBindingSource.DataSource = tbSelecionaNota

        Dim tipo_recebimento As String = RotinasDados.retorna_tipo_recebimentocompleto()

        ' A blank receipt type closes the form silently, unlike the invalid case below, which
        ' shows a message first.
        If tipo_recebimento = "" Then
            MyBase.Dispose()
            Exit Sub
        End If

        If tipo_recebimento <> "N" And tipo_recebimento <> "S" Then
            Rotinas.mensagem("Atenção!", "Opção inválida para o tipo de recebimento configurado para a loja.")
            MyBase.Dispose()
            Exit Sub
        End if

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        MyBase.Dispose()
    End Sub

    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click

        ' Trimmed before the blank check so input made only of spaces counts as empty.
        txtNota.Text = trim(txtNota.Text)
        if txtNota.Text = "" Then
            Rotinas.mensagem("Atenção!", "Informe o número da nota fiscal.")
            txtNota.Focus
            Exit Sub
        end if

        ' carregar_notas already shows its own error messages, so this only stops.
        if carregar_notas() = false then
            Exit Sub
        end if

        ' A query that succeeds but returns no rows is reported as not found.
        if tbSelecionaNota.Rows.Count = 0 then
            Rotinas.mensagem("Atenção!", "Nota não encontrada ou nota já lançada.")
            txtNota.Focus
            Exit Sub
        end if

    End Sub


    Function carregar_notas() As Boolean

        ' Deposit stores query under the deposit's code: when stLoja.deposito is True,
        ' stLojaDeposito.codigo replaces stLoja.codigo.
        Dim wn_codloja As Int32 = stLoja.codigo
        if stLoja.deposito = True then
            wn_codloja = stLojaDeposito.codigo
        end if

        tbSelecionaNota.Rows.Clear

        Try
            Rotinas.exibir_aguardando()
            Dim okWS As Boolean = True
            ' Implicit text-to-Int32 conversion; non-numeric or out-of-range text throws here and
            ' lands in the outer Catch, which hides the wait indicator and shows the exception
            ' message.
            Dim wn_numeronf As Int32 = txtNota.Text
            if wc_tipoacesso = "D" then
                ' Inner Try only records failure in okWS, so the wait indicator is closed before
                ' any error message appears.
                Try
                    tbSelecionaNota = WebServiceLocal.dsPagar_InformaNotaFiscal(wn_wregcliente, wn_numeronf, wn_codloja)
                Catch ex As Exception
                    okWS = False
                End Try
            Else
                Try
                    Using WS As New webLordaNor.ServiceNVSoapClient
                        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        tbSelecionaNota = WS.dsPagar_InformaNotaFiscal(wn_wregcliente, wn_numeronf, wn_codloja)
                    End Using
                Catch ex As Exception
                    okWS = False
                End Try
            End If
            Rotinas.fechar_aguardando()
            if okWS = False then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' A table with no columns is treated as an access failure, distinct from a valid table
            ' with zero rows.
            If tbSelecionaNota.Columns.Count = 0 Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' Rebinding is needed because tbSelecionaNota now refers to the table object returned
            ' by the service, not the one bound earlier.
            SelecionanotaBindingSource.DataSource = tbSelecionaNota

            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function


    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click

        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        ' The index from Rotinas.wn_linhadev is used directly on tbSelecionaNota.Rows.
        Dim linha As DataRow = tbSelecionaNota.Rows(Rotinas.wn_linhadev(GridView1))

        stPagar.fornecedor_codigo = linha.Item("codigo")
        stPagar.fornecedor_fantasia = linha.Item("fantasia")
        stPagar.numeronf = txtNota.Text
        stPagar.valornf = linha.Item("valornf")
        stPagar.emissaonf = linha.Item("emissaonf")

        ' A null access key becomes "", which makes nota_ja_lancada check by supplier and number
        ' instead of by key.
        if IsDBNull(linha.Item("chaveacessonfe")) then
            stPagar.chaveacessonfe = ""
        Else
            stPagar.chaveacessonfe = linha.Item("chaveacessonfe")
        End If

        ' A null supplier CNPJ key is stored as 0.
        If IsDBNull(linha.Item("chavecnpjfornecedor")) Then
            stPagar.chavecnpjfornecedor = 0
        Else
            stPagar.chavecnpjfornecedor = linha.Item("chavecnpjfornecedor")
        End If
        linha = Nothing

        ' Reset before the dialog so a True left from an earlier invoice cannot close this form;
        ' the value is read again after the dialog returns.
        stPagar.confirma = False
        If nota_ja_lancada(stPagar.fornecedor_codigo, stPagar.numeronf, stPagar.chaveacessonfe) = False Then
            Exit Sub
        End If

        frmParcelamentoNota.ShowDialog()

        if stPagar.confirma = True then
            MyBase.Dispose
        End If

    End Sub


    ''' <summary>
    ''' Returns True when posting may go on, and False on a duplicate access key, when the user
    ''' declines a duplicate number, or on any error.
    ''' </summary>
    Function nota_ja_lancada(ByVal wn_codfornecedor As Integer, ByVal wn_codnota As Integer, ByVal wc_chavedeacesso As String) As Boolean

        Dim tbRetorno As New DataTable

        Try
            Rotinas.exibir_aguardando()
            Dim okWS As Boolean = True
            if wc_tipoacesso = "D" then
                Try
                    ' With an access key the lookup uses only the key; without one it uses
                    ' supplier code and invoice number.
                    If wc_chavedeacesso = "" Then
                        tbRetorno = WebServiceLocal.dsPagar_VerificarNotaLancada(wn_wregcliente, wn_codfornecedor, wn_codnota)
                    Else
                        tbRetorno = WebServiceLocal.dsPagar_VerificarNotaLancadaPelaChaveAcesso(wn_wregcliente, wc_chavedeacesso)
                    End If
                Catch ex As Exception
                    okWS = False
                End Try
            Else
                Try
                    Using WS As New webLordaNor.ServiceNVSoapClient
                        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        If wc_chavedeacesso = "" Then
                            tbRetorno = WS.dsPagar_VerificarNotaLancada(wn_wregcliente, wn_codfornecedor, wn_codnota)
                        Else
                            tbRetorno = WS.dsPagar_VerificarNotaLancadaPelaChaveAcesso(wn_wregcliente, wc_chavedeacesso)
                        End If
                    End Using
                Catch ex As Exception
                    okWS = False
                End Try
            End If
            Rotinas.fechar_aguardando()
            if okWS = False then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            If tbRetorno.Columns.Count = 0 Then
                Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            If tbRetorno.Rows.Count = 0 Then
                Return True
            End If

            ' Only the first returned row's posting date is shown, formatted as a short date
            ' ("d").
            Dim wc_dtlanca As String = Format(tbRetorno.Rows(0).Item("dtlanca"), "d")

            ' A duplicate access key blocks posting outright, while a duplicate number only asks
            ' the user to confirm.
            If wc_chavedeacesso <> "" Then
                Rotinas.mensagem("Duplicidade", "Foi lançada uma nota fiscal em " & wc_dtlanca & " com esta chave de acesso para o mesmo fornecedor. Verifique o lançamento com a Retaguada.")
                Return False
            End If

            if Rotinas.confirma("Duplicidade", "Foi lançada uma nota fiscal em " & wc_dtlanca & " com este número para o mesmo fornecedor. Confirme o lançamento com a Retaguada." & vbCrLf & vbCrLf & "Deseja lançar novamente?") = False then
                Return False
            end If
            ' Reached only when the user chose to post the duplicate number again.
            Return True

        Catch ex As Exception
            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False
        End Try

    End Function

End Class
End Namespace
