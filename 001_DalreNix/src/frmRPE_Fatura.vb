' Looks up a customer's card statement by CPF and shows it. On load the form clears its labels,
' copies the CPF from stRPE and loads the RPE parameters and this store's installment rows,
' disposing itself if that load fails. Pressing Enter in the CPF box or the advance button
' validates the CPF, then calls the id and limit lookups and reads the results from stRPE. Finally
' it shows closed and upcoming statement dates and amounts, limit, available balance and total
' debt. stRPE is the state shared between these steps.
Imports System.Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json.Serialization
Imports RestSharp

Namespace DalreNix
Public Class frmRPE_Fatura
    ''' <summary>
    ''' Holds the tables rpe_parcelamento and rpe_parametros as returned by the query; each
    ''' parameter load replaces it with the returned dataset.
    ''' </summary>
    Dim dsTabelasRPE As New DataSet
    ''' <summary>
    ''' The labels start empty so nothing from the designer shows before a lookup succeeds.
    ''' </summary>
    Private Sub frmRPE_Fatura_Load(sender As Object, e As EventArgs) Handles Me.Load
        fraTopo.Enabled = True
        fraDetalhe.Visible = False
        txtCPF.Text = stRPE.cpf
        lblCliente.Text = ""
        lblVenceFechada.Text = ""
        lblValorFechada.Text = ""
        lblVenceFutura.Text = ""
        lblValorFutura.Text = ""
        lblLimite.Text = ""
        lblDisponivel.Text = ""
        lblDevedor.Text = ""

        'carregamento dos principais parametros do RPE, sendo eles:
        'usuário, senha, bandeira e dns

        If Not (carrega_parametros_rpe()) Then Me.Dispose()
    End Sub

    ''' <summary>
    ''' Describes a SELECT as six DataTables, runs it locally or through the web service, and
    ''' validates the result. On any failure it shows a message and returns False. On success it
    ''' copies the first rpe_parametros row into stRPE.
    ''' </summary>
    Public Function carrega_parametros_rpe() As Boolean

        Dim lb_ok As Boolean = True
        Dim dtTabelas As New DataTable("tabelas")
        Dim dtCampos As New DataTable("campos")
        Dim dtJoin As New DataTable("join")
        Dim dtWhere As New DataTable("where")
        Dim dtOrderBy As New DataTable("order")
        Dim dtGroupBy As New DataTable("group")

        Call tabelas_SELECT_criar(dtTabelas, dtCampos, dtJoin, dtWhere, dtOrderBy, dtGroupBy)

        Call tabelas_SELECT_inserirtabela(dtTabelas, "rpe_parcelamento", "rpe_parcelamento", 0)
        Call tabelas_SELECT_inserircampos(dtCampos, "rpe_parcelamento", "*")
        ' Restricts installment rows to the current store: cod_loja, typed Int, must equal
        ' stLoja.codigo.
        Call tabelas_SELECT_inserirwhere(dtWhere, "rpe_parcelamento", "cod_loja", "Int", stLoja.codigo, Today, "", 0.0F, False, "=")
        Call tabelas_SELECT_inserirorder(dtOrderBy, "rpe_parcelamento", "qtdparcelas")

        ' No where entry is added for rpe_parametros, so every row comes back, but only row 0 is
        ' used below.
        Call tabelas_SELECT_inserirtabela(dtTabelas, "rpe_parametros", "rpe_parametros", 0)
        Call tabelas_SELECT_inserircampos(dtCampos, "rpe_parametros", "*")

        dsTabelasRPE.Tables.Clear()

        Call exibir_aguardando()
        ' Access type "D" uses WebServiceLocal; any other value uses a SOAP client whose endpoint
        ' address comes from wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                dsTabelasRPE = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrderBy, dtGroupBy)
            Catch ex As Exception
                lb_ok = False
            End Try
        Else
            Dim novaNV As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                novaNV = New webLordaNor.ServiceNVSoapClient
                novaNV.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)
                dsTabelasRPE = novaNV.select_tabelas_padrao(wn_wregcliente, dtTabelas, dtCampos, dtWhere, dtJoin, dtOrderBy, dtGroupBy)
                novaNV.Close()
            Catch ex As Exception
                ' A channel that failed is aborted instead of closed, since closing a faulted WCF
                ' channel throws again.
                If novaNV IsNot Nothing Then novaNV.Abort()
                lb_ok = False
            End Try
        End If
        ' Both branches catch their exceptions, so the waiting indicator is always closed here.
        Call fechar_aguardando()

        If Not (lb_ok) Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A call that returns no tables without throwing is reported the same way as a connection
        ' failure.
        If dsTabelasRPE.Tables.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        Else
            ' Missing parameters are checked before store installments, so that message takes
            ' priority.
            If dsTabelasRPE.Tables("rpe_parametros").Rows.Count = 0 Then
                Call mensagem("Atenção!", "Cartão não configurado.")
                Return False
            End If

            If dsTabelasRPE.Tables("rpe_parcelamento").Rows.Count = 0 Then
                Call mensagem("Atenção!", "Cartão não configurado para utilização nesta loja.")
                Return False
            End If

            stRPE.DNS = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("dns"))
            stRPE.RPE_U = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("rpe_u"))
            stRPE.RPE_P = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("rpe_p"))
            stRPE.RPE_B = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("rpe_b"))
        End If

        Return True
    End Function

    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click

        If Not (valida_enter_botao()) Then Exit Sub

        Call consultar_fatura()

    End Sub

    Private Sub txtCPF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCPF.KeyPress

        ' Only Enter (character 13) triggers the lookup; other keys type normally.
        If e.KeyChar = Convert.ToChar(ConsoleKey.Enter) Then
            If Not (valida_enter_botao()) Then Exit Sub

            Call consultar_fatura()
        End If

    End Sub

    Function valida_enter_botao() As Boolean


        ' The trimmed text is written back, so the lookup below receives the CPF without spaces.
        txtCPF.Text = Trim(txtCPF.Text)

        If txtCPF.Text = "" Then
            Call mensagem("Atenção!", "Informe o CPF do cliente.")
            txtCPF.Focus()
            Return False
        ElseIf Not Valida_CPF(txtCPF.Text) Then
            Call mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object; both callers ignore the True/False
    ''' result.
    ''' </summary>
    Function consultar_fatura()

        If Not (retornar_id_client_rpe(txtCPF.Text)) Then
            Return False
        End If

        ' An id of 0 after a successful call is treated as "customer not found".
        If stRPE.id_cliente = 0 Then
            Call mensagem("Atenção!", "ID do cliente não encontrado.")
            Return False
        End If

        If Not (retornar_limites_cliente_rpe(stRPE.id_cliente)) Then
            Return False
        End If


        ' Locking the top frame stops a second CPF from being entered; the form has to be closed
        ' to search again.
        fraTopo.Enabled = False
        fraDetalhe.Visible = True

        lblCliente.Text = stRPE.nomecliente
        lblVenceFechada.Text = Format(stRPE.fat_vence, "d")
        lblValorFechada.Text = Format(stRPE.fat_valor, "n2")

        lblVenceFutura.Text = Format(stRPE.fat_vencefuturo, "d")
        lblValorFutura.Text = Format(stRPE.fat_valorfuturo, "n2")

        lblLimite.Text = Format(stRPE.limite, "n2")
        lblDisponivel.Text = Format(stRPE.saldoDisponivel, "n2")
        lblDevedor.Text = Format(stRPE.devedorTotal, "n2")

        Return True
    End Function

    ''' <summary>
    ''' Both buttons simply dispose the form.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call Me.Dispose()
    End Sub
End Class
End Namespace
