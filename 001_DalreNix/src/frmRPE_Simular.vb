' Simulates installment plans for a purchase. On load it fills the CPF and purchase value from
' stRPE and fetches the store's rpe_parcelamento rows and the rpe_parametros row through a web
' service, and the form disposes itself if that fails. Clicking Avançar or pressing Enter in the
' value field validates the input, looks up the client by CPF, and simulates one plan per
' parcelamento row, collecting the results in tbParcelamento for the grid. stRPE is shared state:
' it supplies the starting values, receives the parameter and client data, and carries each
' simulation's result or error back.
Namespace DalreNix
Public Class frmRPE_Simular
    ''' <summary>
    ''' Result table bound to the grid. Its columns are created on the first simulation, and later
    ''' simulations only clear its rows.
    ''' </summary>
    Dim tbParcelamento As New DataTable
    ''' <summary>
    ''' Holds the tables returned by the query. simular_compra loops over its rpe_parcelamento table
    ''' in the order the query returned.
    ''' </summary>
    Dim dsTabelasRPE As New DataSet

    Private Sub frmRPE_Simular_Load(sender As Object, e As EventArgs) Handles Me.Load
        fraTopo.Enabled = True
        fraDetalhe.Visible = False

        lblCliente.Text = ""
        lblVencimento.Text = ""
        txtCPF.Text = stRPE.cpf

        calValor.Value = stRPE.valorcompra


        ' carrega_parametros_rpe has already shown its message when it returns False, so the form
        ' only needs to close itself here.
        If Not carrega_parametros_rpe() Then
            Me.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Builds a SELECT description in six descriptor tables, runs it through one of two service
    ''' paths, and checks the result. It returns True only when both tables have rows and the stRPE
    ''' parameter fields have been filled.
    ''' </summary>
    Function carrega_parametros_rpe() As Boolean
        ' ok stays True when the query succeeds and turns False only if the call throws.
        Dim ok As Boolean = True

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim group As New DataTable("group")
        tabelas_SELECT_criar(tabelas, campos, join, where, order, group)

        tabelas_SELECT_inserirtabela(tabelas, "rpe_parcelamento", "rpe_parcelamento", 0)
        tabelas_SELECT_inserircampos(campos, "rpe_parcelamento", "*")
        ' Parcelamento rows are limited to the current store's code and ordered by qtdparcelas, so
        ' the grid lists plans by installment count.
        tabelas_SELECT_inserirwhere(where, "rpe_parcelamento", "cod_loja", "Int", VariaveisPublicas.stLoja.Codigo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(order, "rpe_parcelamento", "qtdparcelas")

        ' rpe_parametros has no where clause. Only its first row is read further down.
        tabelas_SELECT_inserirtabela(tabelas, "rpe_parametros", "rpe_parametros", 0)
        tabelas_SELECT_inserircampos(campos, "rpe_parametros", "*")

        dsTabelasRPE.Tables.Clear()

        exibir_aguardando()

        ' Access mode "D" calls WebServiceLocal directly. Any other mode creates a SOAP client
        ' pointed at the wc_cnWeb address.
        If wc_tipoacesso = "D" Then

            Try
                dsTabelasRPE = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
            Catch ex As Exception
                ok = False
            End Try

        Else

            Dim webNet As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                webNet = New webLordaNor.ServiceNVSoapClient
                webNet.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dsTabelasRPE = webNet.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, group)
                webNet.Close()
            Catch ex As Exception
                ok = False
                ' A client that failed mid-call is aborted instead of closed, because Close on a
                ' faulted WCF channel throws.
                If webNet IsNot Nothing Then webNet.Abort()
            End Try

        End If
        ' Both service paths catch their exceptions, so the waiting indicator is always closed
        ' before any message appears.
        fechar_aguardando()

        If Not ok Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If dsTabelasRPE.Tables.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' The parameter table is checked before the store's parcelamento rows, so a card with no
        ' parameters gets the more general message.
        If dsTabelasRPE.Tables("rpe_parametros").Rows.Count = 0 Then
            mensagem("Atenção!", "Cartão não configurado.")
            Return False
        End If

        If dsTabelasRPE.Tables("rpe_parcelamento").Rows.Count = 0 Then
            mensagem("Atenção!", "Cartão não configurado para utilização nesta loja.")
            Return False
        End If

        ' Preenche Variaveis

        stRPE.DNS = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("dns"))
        ' Only the first parameter row is used, with its values trimmed.
        stRPE.RPE_U = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("rpe_u"))
        stRPE.RPE_P = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("rpe_p"))
        stRPE.RPE_B = Trim(dsTabelasRPE.Tables("rpe_parametros").Rows(0)("rpe_b"))

        Return True

    End Function

    ''' <summary>
    ''' The button and the Enter key in calValor run the same validation and simulation.
    ''' </summary>
    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click

        If Not valida_enter_botao() Then Exit Sub

        simular_compra()

    End Sub
    Private Sub calValor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles calValor.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            If Not valida_enter_botao() Then Exit Sub

            simular_compra()

        End If
    End Sub


    Function valida_enter_botao() As Boolean

        ' The trimmed CPF is written back to the textbox, so the later lookup uses the trimmed
        ' text.
        txtCPF.Text = Trim(txtCPF.Text)

        If txtCPF.Text = "" Then

            mensagem("Atenção!", "Informe o CPF do cliente.")
            txtCPF.Focus()
            Return False

        End If

        If Not Valida_CPF(txtCPF.Text) Then

            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Return False

        End If

        If calValor.Value <= 0 Then

            mensagem("Atenção!", "Informe o Valor da Compra.")
            calValor.Focus()
            Return False

        End If

        Return True

    End Function
    ''' <summary>
    ''' The return type is not declared, so the Boolean results come back as Object. Both callers
    ''' ignore them.
    ''' </summary>
    Function simular_compra()

        If tbParcelamento.Columns.Count = 0 Then
            tbParcelamento.Columns.Add("qtdparcelas", GetType(Integer))
            tbParcelamento.Columns.Add("valorparcela", GetType(Single))
            tbParcelamento.Columns.Add("valortotal", GetType(Single))
            tbParcelamento.Columns.Add("obs", GetType(String))
            tbParcelamento.Columns.Add("mensagem", GetType(String))
        Else
            tbParcelamento.Rows.Clear()
        End If

        ' retornar_id_client_rpe must succeed, and an id_cliente of 0 afterwards is treated as no
        ' client found.
        If Not retornar_id_client_rpe(txtCPF.Text) Then
            Return False
        End If

        If stRPE.id_cliente = 0 Then
            mensagem("Atenção!", "ID do cliente não encontrado.")
            Return False
        End If

        lblCliente.Text = stRPE.NomeCliente
        Dim parcela As Integer
        For parcela = 0 To dsTabelasRPE.Tables("rpe_parcelamento").Rows.Count - 1

            With dsTabelasRPE.Tables("rpe_parcelamento").Rows(parcela)

                ' ErroGeral is cleared before each call so that a failed row shows only its own
                ' simulation's error.
                stRPE.ErroGeral = ""
                If simular_parcelameto_rpe(CInt(.Item("cod_rpe")), stRPE.id_cliente, Today, Convert.ToSingle(calValor.Value), CInt(.Item("qtdparcelas"))) Then

                    ' The due date shown comes from the first plan that simulates successfully.
                    If lblVencimento.Text = "" Then lblVencimento.Text = Format(stRPE.VencimentoParcela, "d")

                    tbParcelamento.Rows.Add()
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("qtdparcelas") = stRPE.qtdparcelas
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("valorparcela") = stRPE.ValorParcela
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("valortotal") = stRPE.ValorTotal
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("obs") = ""
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("mensagem") = ""

                Else

                    ' A failed plan still appears in the grid with zero values, "NÃO DISPONÍVEL"
                    ' and the error text. Its qtdparcelas comes from the source row.
                    tbParcelamento.Rows.Add()
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("qtdparcelas") = .Item("qtdparcelas")
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("valorparcela") = 0
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("valortotal") = 0
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("obs") = "NÃO DISPONÍVEL"
                    tbParcelamento.Rows(tbParcelamento.Rows.Count - 1)("mensagem") = stRPE.ErroGeral

                End If

            End With

        Next


        ' Locks the top frame's inputs and reveals the detail frame once results are bound.
        fraTopo.Enabled = False
        fraDetalhe.Visible = True
        SimularBindingSource.DataSource = tbParcelamento

        Return True


    End Function

    ''' <summary>
    ''' Both buttons close the form by disposing it.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
End Namespace
