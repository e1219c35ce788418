' Looks up a gift voucher by its number, checks its balance and expiry, lets the user choose an
' amount to spend, records that use on the server and prints a receipt. Both the lookup and the
' recording call go either to WebServiceLocal or to a SOAP client aimed at wc_cnWeb, chosen by
' wc_tipoacesso. The lookup fills tbVale, and the value-change handler, the confirm handler and
' efetivar_uso_VP all read its first row, so a successful lookup must come first. The spent amount
' goes back to the caller through stFormasDiversas.
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class frmVP_Usar
    Inherits DevExpress.XtraEditors.XtraForm
    '
    Dim tbVale As New DataTable
    '
    Dim wl_primeira As Boolean
    '
    Private Sub frmVP_Usar_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtNumero.Focus()
    End Sub
    '
    Private Sub frmVP_usar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        wl_primeira = True
        iniciar_campos()
        wl_primeira = False
    End Sub
    '
    Function iniciar_campos() As Boolean
        calValor.Value = stFormasDiversas.valor
        txtNumero.Text = ""
        fraFormas.Visible = False
        cmdConfirma.Visible = False
        fraLabel.Visible = False
        fraNumero.Enabled = True
        Return True
    End Function
    '
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Trimming in place means a number made only of spaces counts as empty.
        txtNumero.Text = Trim(txtNumero.Text)
        If txtNumero.Text = "" Then
            mensagem("Atenção!", "Informe o número do Vale Presente.")
            txtNumero.Focus()
            Exit Sub
        End If
        Dim vf As Boolean = True
        Dim wc_vale As String = txtNumero.Text
        Dim wd_hoje As Date
        Dim wd_validade As Date
        ' With "D" the call goes to WebServiceLocal; any other value builds a SOAP client whose
        ' endpoint address is taken from wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                tbVale = WebServiceLocal.consultar_um_vale_presente(wn_wregcliente, wc_vale)
            Catch ex As Exception
                vf = False
            End Try
        Else
            Dim ClienteWs As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ClienteWs = New webLordaNor.ServiceNVSoapClient
                ClienteWs.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbVale = ClienteWs.consultar_um_vale_presente(wn_wregcliente, wc_vale)
            Catch ex As Exception
                vf = False
            Finally
                ' The channel is aborted whether or not the call succeeded, so no client stays
                ' open after the lookup.
                If ClienteWs IsNot Nothing Then ClienteWs.Abort()
            End Try
        End If
        fechar_aguardando()
        If vf = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        ' A table with no columns is treated as a server failure. A table with columns but no rows
        ' means the voucher does not exist.
        If tbVale.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If
        If tbVale.Rows.Count = 0 Then
            mensagem("Atenção!", "Vale Presente não cadastrado.")
            Exit Sub
        End If
        fraFormas.Visible = True
        fraLabel.Visible = True
        ' The number box is locked once a voucher is found, so the row in tbVale always matches
        ' the number that is printed later.
        fraNumero.Enabled = False
        With tbVale.Rows(0)
            lblSaldo.Text = Format(.Item("valorsaldo"), "n2")
            lblLoja.Text = .Item("fantasia")
            lblValidade.Text = format_data(.Item("dtvalidade"))
            lblSaldoFinal.Text = Format(0, "n2")
            ' Today's date comes from the server row, not the local clock. Times are removed, so a
            ' voucher expiring on the 10th can still be used on the 10th, because the two dates
            ' are equal and not less.
            wd_hoje = data_sem_hora(.Item("diahoje"))
            wd_validade = data_sem_hora(.Item("dtvalidade"))
        End With
        ' A zero or negative balance stops here. calValor is disabled and the confirm button stays
        ' hidden.
        If tbVale.Rows(0)("valorsaldo") <= 0 Then
            mensagem("Atenção!", "Vale Presente sem Saldo para utilização.")
            calValor.Enabled = False
            Exit Sub
        End If
        '
        If wd_validade < wd_hoje Then
            mensagem("Atenção!", "Vale Presente vencido.")
            calValor.Enabled = False
            Exit Sub
        End If
        '
        calValor.Enabled = True
        ' Shows the balance left after this use. For example, a balance of 50 and an amount of 20
        ' shows 30 in two-decimal "n2" format.
        lblSaldoFinal.Text = Format(tbVale.Rows(0)("valorsaldo") - calValor.EditValue, "n2")
        cmdConfirma.Visible = True
    End Sub

    Private Sub calValor_EditValueChanged(sender As Object, e As EventArgs) Handles calValor.EditValueChanged
        If wl_primeira Then
            Exit Sub
        End If
        ' Recalculates the remaining-balance preview on every edit, using the balance from the
        ' lookup row.
        lblSaldoFinal.Text = Format(tbVale.Rows(0)("valorsaldo") - calValor.EditValue, "n2")
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The checks run in this order: zero, then negative, then above the balance. With a
        ' balance of 50 and an amount of 60, the third check refuses and names 50,00 as the
        ' maximum.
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
        If calValor.Value > tbVale.Rows(0)("valorsaldo") Then
            mensagem("Atencão!", "O valor máximo para utilização é R$ " & Format(tbVale.Rows(0)("valorsaldo"), "n2") & ".")
            calValor.Focus()
            Exit Sub
        End If
        '
        If Not confirma("Usar", "Confirma utilização do Vale Presente ?" & vbCrLf & "Valor: R$ " & Format(calValor.Value, "n2")) Then
            Exit Sub
        End If
        '
        If Not efetivar_uso_VP() Then
            Exit Sub
        End If
        '
        stFormasDiversas.valor = calValor.Value
        stFormasDiversas.confirma = True
        '
        Dim tbImpresao As New dsImpressao
        ' Builds the single receipt row as preformatted text. "valor" takes the remaining-balance
        ' label, and "datauso" takes the server's date.
        tbImpresao.Tables("valetroca").Rows.Add()
        tbImpresao.Tables("valetroca").Rows(0)("numerouso") = txtNumero.Text
        tbImpresao.Tables("valetroca").Rows(0)("valoruso") = "R$ " & Format(calValor.Value, "n2")
        tbImpresao.Tables("valetroca").Rows(0)("valor") = "R$ " & lblSaldoFinal.Text
        tbImpresao.Tables("valetroca").Rows(0)("emissao") = Format(tbVale.Rows(0)("dtemissao"), "d")
        tbImpresao.Tables("valetroca").Rows(0)("validadeuso") = Format(tbVale.Rows(0)("dtvalidade"), "d")
        tbImpresao.Tables("valetroca").Rows(0)("loja") = tbVale.Rows(0)("fantasia")
        tbImpresao.Tables("valetroca").Rows(0)("lojauso") = stLoja.descricao
        tbImpresao.Tables("valetroca").Rows(0)("datauso") = Format(tbVale.Rows(0)("diahoje"), "d")

        Dim rpt As New rptPresenteUso
        rpt.ShowPrintMarginsWarning = False
        rpt.DataSource = tbImpresao
        rpt.ShowPreview()
        ' The form is disposed right after the preview opens.
        Me.Dispose()
    End Sub
    '
    Function efetivar_uso_VP() As Boolean
        Dim vf As Boolean = True
        Dim tb As New DataTable
        Dim wn_vale As Integer = tbVale.Rows(0)("codigo")
        ' The date sent back is the one the server gave at lookup time.
        Dim wd_hoje As Date = tbVale.Rows(0)("diahoje")
        '
        If wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()
                tb = WebServiceLocal.frmValePresente_usar(wn_wregcliente, _
                                                         wn_vale, _
                                                         stLoja.codigo, _
                                                         stUsuario.codigo, _
                                                         calValor.Value, _
                                                         wd_hoje)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim ClienteWs As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                Rotinas.exibir_aguardando()
                ClienteWs = New webLordaNor.ServiceNVSoapClient
                ClienteWs.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tb = ClienteWs.frmValePresente_usar(wn_wregcliente, _
                                                wn_vale, _
                                                stLoja.codigo, _
                                                stUsuario.codigo, _
                                                calValor.Value, _
                                                wd_hoje)
            Catch ex As Exception
                vf = False
            Finally
                fechar_aguardando()
                If ClienteWs IsNot Nothing Then ClienteWs.Abort()
            End Try
        End If
        If vf = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        Else
            ' The server reports its outcome in the first row: vf is the success flag, and
            ' mensagem is the text shown on failure.
            If tb.Rows(0)("vf") = False Then
                erro_comum(tb.Rows(0)("mensagem"))
                Return False
            End If
            Return True
        End If
    End Function
End Class
End Namespace
