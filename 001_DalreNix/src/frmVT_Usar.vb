' Lets an operator redeem an exchange voucher ("Vale Troca") in full or in part, then prints a
' usage receipt. The search button loads the voucher into tbVale, and the CPF button checks the
' customer's CPF, status and expiry date before enabling the amount editor. cmdConfirma validates
' the amount, calls efetivar_uso_VT to record the use into tb, hands the amount back through
' stFormasDiversas and previews rptValeTrocaUso. Each server call goes through WebServiceLocal
' when wc_tipoacesso is "D" and through a SOAP client at wc_cnWeb otherwise. The steps must run in
' order, because later handlers read tbVale.Rows(0).
Imports System.Linq
Imports System.Windows.Forms
Imports System
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports DalreNix.dsImpressao

Namespace DalreNix
Public Class frmVT_Usar

    ''' <summary>
    ''' Holds the voucher row from the lookup; every handler after the search reads tbVale.Rows(0)
    ''' for value, status, dates and customer.
    ''' </summary>
    Dim tbVale As New DataTable
    ''' <summary>
    ''' Holds the table returned when the use is recorded; the receipt takes its numero, validade
    ''' and emissao fields from it.
    ''' </summary>
    Dim tb As New DataTable
    ''' <summary>
    ''' True only while Load runs, so calValor_EditValueChanged skips its work before any voucher is
    ''' loaded.
    ''' </summary>
    Dim wl_primeira As Boolean

    Private Sub frmVT_Usar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub

    Private Sub frmVT_usar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        wl_primeira = True

        iniciar_campos()

        wl_primeira = False
    End Sub

    ''' <summary>
    ''' Resets the form to its first step: only the number frame stays usable, and the amount starts
    ''' at stFormasDiversas.valor.
    ''' </summary>
    Public Function iniciar_campos() As Boolean
        calValor.Value = stFormasDiversas.valor
        txtNumero.Text = ""
        fraCPF.Visible = False
        fraFormas.Visible = False
        cmdConfirma.Visible = False
        fraLabel.Visible = False
        fraCliente.Visible = False
        fraNumero.Enabled = True
        fraCPF.Enabled = True
        Return True
    End Function

    ''' <summary>
    ''' Validates the typed number, then asks the server for that voucher.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do Vale Troca.")
            txtNumero.Focus()
            Exit Sub
        End If

        If Not IsNumeric(txtNumero.Text) Then
            mensagem("Atenção!", "Número do Vale Troca inválido.")
            txtNumero.Focus()
            Exit Sub
        End If

        ' IsNumeric accepts decimal separators, so values like "12,5" or "1.0" pass it; this check
        ' rejects them so only whole numbers reach the Integer conversion below.
        If InStr(1, txtNumero.Text, ",", CompareMethod.Text) <> 0 Or InStr(1, txtNumero.Text, ".", CompareMethod.Text) <> 0 Then
            mensagem("Atenção!", "Número do Vale Troca inválido.")
            txtNumero.Focus()
            Exit Sub
        End If

        Dim wl_acesso As Boolean = True
        Dim wn_numero As Integer = txtNumero.Text
        If wc_tipoacesso = "D" Then
            Try
                tbVale = WebServiceLocal.consultar_um_vale_troca(wn_wregcliente, wn_numero)
            Catch ex As Exception
                wl_acesso = False
            End Try
        Else
            Try
                Dim web As New webLordaNor.ServiceNVSoapClient
                Try
                    ' Points the client at the configured address before each call; the Finally
                    ' block aborts the client whether the call succeeded or threw.
                    web.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbVale = web.consultar_um_vale_troca(wn_wregcliente, wn_numero)
                Finally
                    web.Abort()
                End Try
            Catch ex As Exception
                wl_acesso = False
            End Try
        End If
        fechar_aguardando()
        If wl_acesso = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' A table with no columns is treated as a failed query, which is distinct from a valid
        ' table with no rows, meaning the number is not registered.
        If tbVale.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        If tbVale.Rows.Count = 0 Then
            mensagem("Atenção!", "Vale Troca não cadastrado.")
            Exit Sub
        End If

        fraNumero.Enabled = False
        fraCPF.Visible = True
        txtCPF.Focus()
    End Sub

    ''' <summary>
    ''' Second step: the CPF must be valid and match the one the voucher was issued to. Then the
    ''' voucher details are shown and its status and date are checked.
    ''' </summary>
    Private Sub cmdValidaCPF_Click(sender As Object, e As EventArgs) Handles cmdValidaCPF.Click
        txtCPF.Text = Trim(txtCPF.Text)
        If txtCPF.Text = "" Then
            mensagem("Atenção!", "Informe o CPF do cliente.")
            txtCPF.Focus()
            Exit Sub
        End If

        If Not Rotinas.Valida_CPF(txtCPF.Text) Then
            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Exit Sub
        End If

        ' Plain string comparison, so the typed CPF must have the same formatting as the stored
        ' cpfcliente.
        If txtCPF.Text <> tbVale.Rows(0)("cpfcliente") Then
            mensagem("Atenção!", "CPF não confere com CPF de Emissão do Vale Troca.")
            txtCPF.Focus()
            Exit Sub
        End If

        fraCPF.Enabled = False
        fraFormas.Visible = True
        fraLabel.Visible = True
        fraCliente.Visible = True

        Dim wd_datahj As Date
        Dim wd_datavale As Date
        With tbVale.Rows(0)
            lblSaldo.Text = Format(.Item("valor"), "n2")
            lblLoja.Text = .Item("fantasia")
            lblValidade.Text = format_data(.Item("dtvalidade"))
            lblCliente.Text = .Item("nomecliente")
            lblCPF.Text = .Item("cpfcliente")
            lblSaldoFinal.Text = Format(0, "n2")
            wd_datahj = data_sem_hora(.Item("diahoje"))
            wd_datavale = data_sem_hora(.Item("dtvalidade"))
        End With
        ' Status 4 is checked before the generic "not 1" test so that it gets its own message; in
        ' both cases the amount stays disabled and cmdConfirma stays hidden.
        If tbVale.Rows(0)("cod_status") = 4 Then
            mensagem("Atenção!", "Vale Troca em analise.")
            calValor.Enabled = False
            Exit Sub
        End If
        If tbVale.Rows(0)("cod_status") <> 1 Then
            mensagem("Atenção!", "Vale Troca já foi utilizado.")
            calValor.Enabled = False
            Exit Sub
        End If
        ' Both dates have their time stripped, and "today" comes from the voucher row itself. A
        ' voucher stays usable on its validity date and is rejected from the next day on.
        If wd_datavale < wd_datahj Then
            mensagem("Atenção!", "Vale Troca vencido.")
            calValor.Enabled = False
            Exit Sub
        End If

        calValor.Enabled = True
        ' Shows the remaining balance, for example value 100.00 and amount 30.00 give 70.00.
        lblSaldoFinal.Text = Format(tbVale.Rows(0)("valor") - calValor.EditValue, "n2")

        cmdConfirma.Visible = True
    End Sub

    Private Sub txtNumero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNumero.KeyPress
        e.Handled = so_numeros_dev(e, txtNumero, False)
    End Sub

    Private Sub calValor_EditValueChanged(sender As Object, e As EventArgs) Handles calValor.EditValueChanged
        ' During Load, iniciar_campos sets calValor.Value, which raises this event while tbVale
        ' still has no rows; without this guard Rows(0) would throw.
        If wl_primeira Then Exit Sub

        lblSaldoFinal.Text = Format(tbVale.Rows(0)("valor") - calValor.EditValue, "n2")
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Rejects a zero, negative or over-balance amount in that order, then asks for confirmation
    ''' before recording the use.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        If calValor.Value = 0 Then
            mensagem("Atencão!", "Informe o valor que será utilizado.")
            calValor.Focus()
            Exit Sub
        End If

        If calValor.Value < 0 Then
            mensagem("Atencão!", "Valor inválido.")
            calValor.Focus()
            Exit Sub
        End If

        If calValor.Value > tbVale.Rows(0)("valor") Then
            mensagem("Atencão!", "O valor máximo para utilização é R$ " & Format(tbVale.Rows(0)("valor"), "n2") & ".")
            calValor.Focus()
            Exit Sub
        End If

        If Not confirma("Usar", "Confirma utilização do Vale Troca ?" & vbNewLine & "Valor: R$ " & Format(calValor.Value, "n2")) Then
            Exit Sub
        End If

        If Not efetivar_uso_VT() Then
            Exit Sub
        End If

        ' The amount and confirmation flag go back through stFormasDiversas, which is where
        ' iniciar_campos read the starting amount.
        stFormasDiversas.valor = calValor.Value
        stFormasDiversas.confirma = True

        ' imprimir comprovante de uso
        Dim wn_valorsaldo As Single = tbVale.Rows(0)("valor") - calValor.Value
        ' Rounded to two decimals so that a full use, such as 100.00 of 100.00, gives exactly 0
        ' for the check below.
        wn_valorsaldo = Math.Round(wn_valorsaldo, 2)

        Dim objds As New dsImpressao
        ' The report's valetroca table gets a single row, filled from both the recorded use (tb)
        ' and the original voucher (tbVale).
        objds.Tables("valetroca").Rows.Add()
        With tbVale.Rows(0)
            objds.Tables("valetroca").Rows(0)("numero") = tb.Rows(0)("numero")
            objds.Tables("valetroca").Rows(0)("valorsaldo") = "R$ " & Format(wn_valorsaldo, "n2")
            objds.Tables("valetroca").Rows(0)("validade") = Format(tb.Rows(0)("validade"), "d")
            '
            objds.Tables("valetroca").Rows(0)("numerouso") = .Item("numero")
            objds.Tables("valetroca").Rows(0)("valoruso") = "R$ " & Format(calValor.Value, "n2")
            objds.Tables("valetroca").Rows(0)("valor") = "R$ " & Format(.Item("valor"), "n2")
            objds.Tables("valetroca").Rows(0)("emissao") = Format(.Item("dtemissao"), "d")
            objds.Tables("valetroca").Rows(0)("validadeuso") = Format(.Item("dtvalidade"), "d")
            objds.Tables("valetroca").Rows(0)("cliente") = .Item("nomecliente")
            objds.Tables("valetroca").Rows(0)("cpf") = .Item("cpfcliente")
            objds.Tables("valetroca").Rows(0)("loja") = .Item("fantasia")
            objds.Tables("valetroca").Rows(0)("lojauso") = stLoja.descricao
            objds.Tables("valetroca").Rows(0)("datauso") = Format(tb.Rows(0)("emissao"), "d")
        End With
        '
        Dim rel As New rptValeTrocaUso
        rel.ShowPrintMarginsWarning = False
        ' When nothing is left on the voucher, the Detail band is hidden and the receipt shows
        ' only the usage part.
        If wn_valorsaldo = 0 Then
            rel.Detail.Visible = False
        End If
        '
        rel.DataSource = objds
        rel.ShowPreview()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Sends the voucher code, customer data, used amount and remaining balance to the server and
    ''' stores the reply in tb. Returns False if the call throws or the reply has no columns, so
    ''' cmdConfirma stops before printing.
    ''' </summary>
    Public Function efetivar_uso_VT() As Boolean
        Dim wl_oper As Boolean = True
        With tbVale.Rows(0)
            Dim wn_codigovt As Integer = .Item("codigo")
            Dim wc_nomecliente As String = .Item("nomecliente")
            Dim wc_cpfcliente As String = .Item("cpfcliente")
            Dim wn_valorsaldo As Single = .Item("valor") - calValor.Value
            wn_valorsaldo = Math.Round(wn_valorsaldo, 2)
            '
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                Try
                    tb = WebServiceLocal.frmValeTroca_Usar(wn_wregcliente, stLoja.codigo, stUsuario.codigo, wn_valorsaldo, wc_nomecliente, wc_cpfcliente, calValor.Value, wn_codigovt)
                Catch ex As Exception
                    wl_oper = False
                End Try
            Else
                Try
                    Dim web As New webLordaNor.ServiceNVSoapClient
                    Try
                        web.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        tb = web.frmValeTroca_Usar(wn_wregcliente, stLoja.codigo, stUsuario.codigo, wn_valorsaldo, wc_nomecliente, wc_cpfcliente, calValor.Value, wn_codigovt)
                    Finally
                        web.Abort()
                    End Try
                Catch ex As Exception
                    ' The SOAP branch shows the exception text first, followed by the generic
                    ' message below.
                    erro_comum(Err.Description)
                    wl_oper = False
                End Try
            End If
            fechar_aguardando()
        End With

        If wl_oper = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A reply with no columns means the use was not recorded, so the caller must not print or
        ' return a value.
        If tb.Columns.Count = 0 Then
            mensagem("Atenção!", "Não foi possível utilizar o Vale Troca. Verifique sua conexão com a internet e tente novamente.")
            Return False
        Else
            Return True
        End If
    End Function

End Class
End Namespace
