' A dialog that collects a goods receipt's invoice number, value and issue date, and when needed
' the issuer's CNPJ and an NCM code per model, exchanging all data with its caller through the
' shared stRecebimento structure. Load reads the title, labels and current invoice values from
' stRecebimento and, only when the caller is frmReceber, uses that form's tables to decide whether
' the CNPJ and NCM frames appear. Confirm validates the fields in a fixed order and checks each
' NCM through a SOAP service that also returns tax values. It then writes the CNPJ into
' frmReceber's brand tables and the invoice data back to stRecebimento, setting confirma True;
' Cancel sets it False.
Namespace DalreNix
Public Class frmReceberDetalhes

    ''' <summary>
    ''' Window class style OR'ed into CreateParams so the window has no close box, leaving Confirm
    ''' and Cancel as the ways out.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' True only when the caller is frmReceber and its "marcas" table has rows; it controls the
    ''' CNPJ frame, the CNPJ validation and the CNPJ write-back on confirm.
    ''' </summary>
    Dim wl_solicitarcnpj As Boolean

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            CreateParams = MyBase.CreateParams
            CreateParams.ClassStyle = CreateParams.ClassStyle Or CP_NOCLOSE_BUTTON
        End Get
    End Property

    Private Sub frmReceberDetalhes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The receipt date resets to today on every load; only tilAlterarData can change it.
        stRecebimento.outradatarecebimento = False
        stRecebimento.datarecebimento = Today
        lblDataRecebimento.Text = "HOJE"

        Me.Text = stRecebimento.tituloformulario
        lblPedido.Text = stRecebimento.labelpedido
        lblFornecedor.Text = stRecebimento.labelfornecedor
        txtNota.Text = stRecebimento.numeronota
        CalcEdit1.Value = stRecebimento.valornota

        ' An empty invoice number means no earlier invoice data, so the date editor is cleared
        ' instead of showing emissaonota.
        If stRecebimento.numeronota = "" Then
            DateEdit1.EditValue = DBNull.Value
        Else
            DateEdit1.EditValue = stRecebimento.emissaonota
        End If
        txtCNPJ.Text = ""
        wl_solicitarcnpj = False

        If stRecebimento.nomeform = "frmReceber" Then
            ' With no brand rows no CNPJ is requested; otherwise the field is prefilled from the
            ' first "cnpjfornecedor" row when there is one.
            If frmReceber.dsReceber.Tables("marcas").Rows.Count = 0 Then
            Else
                wl_solicitarcnpj = True
                If frmReceber.dsReceber.Tables("cnpjfornecedor").Rows.Count = 0 Then
                Else
                    txtCNPJ.Text = frmReceber.dsReceber.Tables("cnpjfornecedor").Rows(0).Item("cnpj")
                End If
            End If

            If frmReceber.tbmodelos_ncm.Rows.Count = 0 Then
                monta_tela_tamanho(False, wl_solicitarcnpj)
            Else
                ' The binding source points straight at frmReceber.tbmodelos_ncm, so NCM values
                ' typed in the grid are stored in that shared table.
                ModelosncmBindingSource.DataSource = frmReceber.tbmodelos_ncm
                monta_tela_tamanho(True, wl_solicitarcnpj)
            End If

            fraHoje.Visible = True
            tilAlterarData.Visible = True
        Else
            ' Callers other than frmReceber get neither frame nor the option to change the receipt
            ' date.
            monta_tela_tamanho(False, False)
            fraHoje.Visible = False
            tilAlterarData.Visible = False
        End If
    End Sub

    Private Sub tilCConfirmar_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilCConfirmar.ItemClick
        ' Checks run in this order and stop at the first failure, focusing the field at fault.
        txtNota.Text = Trim(txtNota.Text)
        If txtNota.Text = "" Then
            mensagem("Atenção!", "Informe o número da nota fiscal.")
            txtNota.Focus()
            Exit Sub
        End If

        If CalcEdit1.Value = 0 Then
            mensagem("Atenção!", "Informe o valor da nota fiscal.")
            CalcEdit1.Focus()
            Exit Sub
        End If

        If Not IsDate(DateEdit1.EditValue) Then
            mensagem("Atenção!", "Data de emissão da nota fiscal inválida.")
            DateEdit1.Focus()
            Exit Sub
        End If

        If DateEdit1.DateTime > Today Then
            mensagem("Atenção!", "Data de emissão da nota fiscal não pode ser maior que hoje.")
            DateEdit1.Focus()
            Exit Sub
        End If

        ' Accepted issue dates run from three months back through today, e.g. on 15 May from 15
        ' Feb to 15 May inclusive.
        If DateEdit1.DateTime < Today.AddMonths(-3) Then
            mensagem("Atenção!", "Data de emissão da nota fiscal inválida. Menor que 3 meses.")
            DateEdit1.Focus()
            Exit Sub
        End If

        If wl_solicitarcnpj = True Then
            txtCNPJ.Text = Trim(txtCNPJ.Text)
            If txtCNPJ.Text = "" Then
                mensagem("Atenção!", "Informe o CNPJ do Emitente da Nota Fiscal.")
                txtCNPJ.Focus()
                Exit Sub
            Else
                If Not Valida_CNPJ(txtCNPJ.Text) Then
                    mensagem("Atenção!", "CNPJ inválido.")
                    txtCNPJ.Focus()
                    Exit Sub
                End If
            End If

        End If

        Dim tbVerificaNcm As DataTable

        ' Only number, value and issue date are compared with the loaded values, so a change to
        ' CNPJ or NCM alone is reported as nothing changed.
        If stRecebimento.numeronota = txtNota.Text And stRecebimento.valornota = CalcEdit1.Value And stRecebimento.emissaonota = DateEdit1.DateTime Then
            mensagem("Atenção!", "Nenhuma informação foi alterada para salvar.")
            Exit Sub
        End If

        If fraNCM.Visible = True Then
            ' Commits the grid's pending edit to the bound row so the loop below sees the last NCM
            ' typed.
            ModelosncmBindingSource.EndEdit()
            Dim i As Int32
            Dim st_ncm As String

            ' This first pass only requires a non-blank NCM for every model, before any
            ' confirmation or remote call.
            For i = 0 To frmReceber.tbmodelos_ncm.Rows.Count - 1

                Dim dr_retorno As DataRow

                dr_retorno = frmReceber.tbmodelos_ncm(i)
                If IsDBNull(dr_retorno("ncm")) Then
                    st_ncm = ""
                Else
                    st_ncm = Trim(dr_retorno("ncm"))
                End If

                If st_ncm = "" Then
                    mensagem("Atenção!", "Informe o NCM constante na Nota Fiscal para a Referência/Modelo: " & dr_retorno("descricao") & ".")
                    Exit Sub
                End If
                dr_retorno = Nothing

            Next i

        End If

        tbVerificaNcm = New DataTable

        ' Everything below runs only when confirma returns True; otherwise the dialog stays open
        ' with its values.
        If confirma("Confirma", stRecebimento.perguntaformulario) = True Then

            If fraNCM.Visible = True Then
                For i As Integer = 0 To frmReceber.tbmodelos_ncm.Rows.Count - 1
                    Dim dr_retorno As DataRow
                    dr_retorno = frmReceber.tbmodelos_ncm(i)

                    tbVerificaNcm.Rows.Clear()
                    ' A result with no rows means the service could not answer, while valido False
                    ' means the code was rejected; either one stops the save with the dialog still
                    ' open.
                    tbVerificaNcm = validar_ncm_tributos(dr_retorno("ncm"))
                    If tbVerificaNcm.Rows.Count = 0 Then
                        mensagem("Atenção!", "Não foi possível validar NCM.")
                        Exit Sub
                    End If

                    If tbVerificaNcm.Rows(0).Item("valido") = False Then
                        mensagem("Atenção!", "NCM inválido para Referência/Modelo: " & dr_retorno("descricao") & ".")
                        Exit Sub
                    End If
                    ' Tax values from the service are copied into the model row for frmReceber to
                    ' use.
                    dr_retorno("itotal") = tbVerificaNcm.Rows(0).Item("itotal")
                    dr_retorno("ifederal") = tbVerificaNcm.Rows(0).Item("ifederal")
                    dr_retorno("iestadual") = tbVerificaNcm.Rows(0).Item("iestadual")
                    dr_retorno = Nothing
                Next i

                frmReceber.tbmodelos_ncm.AcceptChanges()
            End If

            If wl_solicitarcnpj = True Then
                Dim i As Int32
                Dim dr_retorno As DataRow

                ' The same CNPJ goes into every row of both the dataset's "marcas" table and
                ' tbmarcas.
                For i = 0 To frmReceber.dsReceber.Tables("marcas").Rows.Count - 1
                    dr_retorno = frmReceber.dsReceber.Tables("marcas").Rows(i)
                    dr_retorno("cnpj") = txtCNPJ.Text
                    dr_retorno = Nothing
                Next i
                frmReceber.dsReceber.Tables("marcas").AcceptChanges()

                For i = 0 To frmReceber.tbmarcas.Rows.Count - 1
                    dr_retorno = frmReceber.tbmarcas.Rows(i)
                    dr_retorno("cnpj") = txtCNPJ.Text
                    dr_retorno = Nothing
                Next

                frmReceber.tbmarcas.AcceptChanges()
            End If

            ' Series, access key, supplier key and ICMS value are reset to empty or zero because
            ' this dialog does not collect them.
            stRecebimento.numeronota = txtNota.Text
            stRecebimento.serienota = ""
            stRecebimento.valornota = CalcEdit1.Value
            stRecebimento.emissaonota = DateEdit1.DateTime
            stRecebimento.chaveacesso = ""
            stRecebimento.chavefornecedor = 0
            stRecebimento.vicmsnota = 0
            stRecebimento.confirma = True
            ' Disposing closes the form; the outcome reaches the caller only through
            ' stRecebimento.
            Me.Dispose()
        End If

    End Sub

    Private Sub tilAlterarData_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilAlterarData.ItemClick
        stRecebimento.confirmadatarecebimento = False
        ' The date dialog reports through stRecebimento.confirmadatarecebimento and
        ' datarecebimento, which was reset to False just above.
        frmDataRecebimentoPedido.ShowDialog()

        If stRecebimento.confirmadatarecebimento = True Then
            lblDataRecebimento.Text = format_data(stRecebimento.datarecebimento)
            stRecebimento.outradatarecebimento = True
        Else
            lblDataRecebimento.Text = "HOJE"
            stRecebimento.outradatarecebimento = False
        End If
    End Sub

    Private Sub tilCancelar_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles tilCancelar.ItemClick
        stRecebimento.confirma = False
        Me.Dispose()
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Only toggles the two frames and always returns True.
    ''' </summary>
    Public Function monta_tela_tamanho(wl_ncm As Boolean, wl_cnpj As Boolean) As Boolean
        fraNCM.Visible = wl_ncm
        fraCNPJ.Visible = wl_cnpj
        Return True
    End Function

    ''' <summary>
    ''' Asks the service for a yes/no NCM check; any exception is shown through erro_comum and
    ''' counted as invalid.
    ''' </summary>
    Public Function validar_ncm(wc_ncm As String) As Boolean
        Dim wl_validarecebimento As Boolean = False
        Dim cl_webVelmerex As webAdmLordaNor.AdmServiceNVSoapClient = Nothing

        Try
            exibir_aguardando()
            cl_webVelmerex = New webAdmLordaNor.AdmServiceNVSoapClient
            cl_webVelmerex.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            wl_validarecebimento = cl_webVelmerex.webvelmerex_verifica_ncm(wc_ncm)

        Catch ex As Exception
            erro_comum(ex.Message)
            wl_validarecebimento = False
        Finally
            fechar_aguardando()
            ' Abort tears down the client channel in every case, including after a successful
            ' call.
            If cl_webVelmerex IsNot Nothing Then cl_webVelmerex.Abort()
        End Try
        Return wl_validarecebimento
    End Function

    ''' <summary>
    ''' Returns a one-row table with valido and the tax columns when the service answers, and zero
    ''' rows when it cannot, which the caller treats as failure to validate.
    ''' </summary>
    Public Function validar_ncm_tributos(wc_ncm As String) As DataTable
        Dim tbRetorno As New DataTable("retorno")
        tbRetorno.Columns.Add("valido", GetType(Boolean))
        tbRetorno.Columns.Add("itotal", GetType(Single))
        tbRetorno.Columns.Add("ifederal", GetType(Single))
        tbRetorno.Columns.Add("iestadual", GetType(Single))

        Dim dr_retorno As DataRow
        tbRetorno.Rows.Add()
        dr_retorno = tbRetorno.Rows(0)

        ' The row starts as valid with zero taxes and keeps those values unless the reply changes
        ' them.
        dr_retorno("valido") = True
        dr_retorno("itotal") = 0
        dr_retorno("ifederal") = 0
        dr_retorno("iestadual") = 0


        Dim tbConsulta As New DataTable("tbConsulta")
        Dim cl_webVelmerex As webAdmLordaNor.AdmServiceNVSoapClient = Nothing

        Try
            exibir_aguardando()
            cl_webVelmerex = New webAdmLordaNor.AdmServiceNVSoapClient
            cl_webVelmerex.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
            tbConsulta = cl_webVelmerex.webvelmerex_verifica_ncm_tributos(wc_ncm)

            ' A reply that tb_Vazia reports as empty removes the row (cannot validate), while a
            ' reply that passes that check but has no rows marks the NCM invalid.
            If tb_Vazia(tbConsulta) Then
                tbRetorno.Rows.Clear()
                Return tbRetorno
            End If

            If tbConsulta.Rows.Count = 0 Then
                dr_retorno("valido") = False
                Return tbRetorno
            End If

            ' itotal is federal plus state rounded to two decimals; e.g. 4.125 + 18 = 22.125,
            ' which Math.Round's default to-even rule makes 22.12.
            dr_retorno("itotal") = Math.Round(tbConsulta.Rows(0).Item("ifederal") + tbConsulta.Rows(0).Item("iestadual"), 2)
            dr_retorno("ifederal") = tbConsulta.Rows(0).Item("ifederal")
            dr_retorno("iestadual") = tbConsulta.Rows(0).Item("iestadual")

        Catch ex As Exception
            ' Exceptions produce zero rows with no message here; Finally still runs after these
            ' early Returns, so the wait indicator always closes.
            tbRetorno.Rows.Clear()
            Return tbRetorno
        Finally
            fechar_aguardando()
            If cl_webVelmerex IsNot Nothing Then cl_webVelmerex.Abort()
        End Try
        Return tbRetorno
    End Function

End Class
End Namespace
