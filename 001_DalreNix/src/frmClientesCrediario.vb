' Shows a client search screen for credit sales, which loads its lookup tables and lets the user
' search clients by CPF, CNPJ, name or contract number. Data comes either from local routines or
' from a SOAP web service at wc_cnWeb, depending on wc_tipoacesso. Both the load and each search
' use the same exchange: show the waiting indicator, call the backend, hide the indicator, then
' bind the result to a BindingSource. The navigation links then copy the selected client's data
' into stCliente before opening a modal dialog, so search must run before a link can act on a
' client.
Namespace DalreNix
Public Class frmClientesCrediario
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' Filled only by busca_cliente; the navigation handlers read the selected client's fields from
    ''' this table.
    ''' </summary>
    Public tbClientes As New DataTable

    ''' <summary>
    ''' If the tables cannot be loaded the form is disposed at once; otherwise the inputs are reset
    ''' and the CPF frame is shown to match filter option 1.
    ''' </summary>
    Private Sub frmClientesCrediario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_dataset() = False Then
            Me.Dispose()

        Else

            txtCPF.Text = ""
            txtCNPJ.Text = ""
            txtNome.Text = ""
            txtContrato.Text = ""
            optFIltro.EditValue = 1
            fraCPF.Visible = True
            fraCNPJ.Visible = False
            fraNome.Visible = False
            fraContrato.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Each inserir_pedido_select call adds one table request, and the third argument is the name
    ''' the table comes back under, as the bindings below use "todasloja" rather than "loja".
    ''' Returns False after showing an error, so the caller can close the form.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        Dim wtabelas As New dsApoio.TabelasSelectDataTable

        Call inserir_pedido_select(wtabelas, "loja", "todasloja", "codigo,fantasia", "", 0, "", 0, "codigo", "", "")
        Call inserir_pedido_select(wtabelas, "clientes_statuscrediario", "clientes_statuscrediario", "*", "", 0, "", 0, "", "", "")
        Call inserir_pedido_select(wtabelas, "status_geral", "status_geral", "*", "", 0, "", 0, "codigo", "", "")

        Call inserir_pedido_select(wtabelas, "clientes", "clientes", "*", "codigo", 0, "", 0, "codigo", "", "")

        ' Clearing before the fetch means that if the call throws, the lookups are not left
        ' holding earlier data.
        dsTabelas.Tables.Clear()
        tbClientes.Rows.Clear()

        Try

            exibir_aguardando()

            If wc_tipoacesso = "D" Then

                dsTabelas = web_carrega_lista_tabelas_web(wn_wregcliente, wtabelas)

            Else

                Dim wsWeb As New webLordaNor.ServiceNVSoapClient

                wsWeb.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)

                ' Close is used only after a successful call; a faulted WCF channel is aborted
                ' instead, because Close would throw again. Rethrowing lets the outer Catch hide
                ' the indicator and report.
                Try
                    dsTabelas = wsWeb.web_carrega_lista_tabelas_web(wn_wregcliente, wtabelas)
                    wsWeb.Close()
                Catch
                    wsWeb.Abort()
                    Throw
                End Try

            End If

            fechar_aguardando()

            ' A response with no tables is treated as a failure, the same as an exception.
            If dsTabelas.Tables.Count = 0 Then

                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False

            End If

            LojaBindingSource.DataSource = dsTabelas.Tables("todasloja")
            CredstatusBindingSource.DataSource = dsTabelas.Tables("clientes_statuscrediario")
            StatusgeralBindingSource.DataSource = dsTabelas.Tables("status_geral")

            ClientesBindingSource.DataSource = dsTabelas.Tables("clientes")

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try


    End Function

    ''' <summary>
    ''' The filter values are 1, 2, 3 and 5, and each one shows its own input frame and focuses it;
    ''' any other value leaves the frames as they are. Value 4 is never chosen here and is sent only
    ''' by the unfiltered search.
    ''' </summary>
    Private Sub optFIltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optFIltro.SelectedIndexChanged
        Select Case optFIltro.EditValue
            Case 1
                fraCPF.Visible = True
                fraCNPJ.Visible = False
                fraNome.Visible = False
                fraContrato.Visible = False
                txtCPF.Focus()
            Case 2
                fraCPF.Visible = False
                fraCNPJ.Visible = True
                fraNome.Visible = False
                fraContrato.Visible = False
                txtCNPJ.Focus()
            Case 3
                fraCPF.Visible = False
                fraCNPJ.Visible = False
                fraNome.Visible = True
                fraContrato.Visible = False
                txtNome.Focus()
            Case 5
                fraCPF.Visible = False
                fraCNPJ.Visible = False
                fraNome.Visible = False
                fraContrato.Visible = True
                txtContrato.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' This button and Enter in any of the four boxes all run the filtered search (type 1).
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        busca_cliente(1)

    End Sub

    Private Sub txtCPF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCPF.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            busca_cliente(1)

        End If

    End Sub

    Private Sub txtCNPJ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCNPJ.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            busca_cliente(1)

        End If

    End Sub

    Private Sub txtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNome.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            busca_cliente(1)

        End If

    End Sub

    Private Sub txtContrato_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtContrato.KeyPress

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then

            busca_cliente(1)

        End If

    End Sub

    ''' <summary>
    ''' Type 2 skips validation and sends search type 4 with empty search text.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        busca_cliente(2)

    End Sub

    ''' <summary>
    ''' For type 1, the fields are validated and the search text is taken from the box of the active
    ''' filter. Type 2 sends an empty text. On success the result replaces tbClientes and becomes
    ''' the grid's source. On an empty result or an error it returns False and keeps the previous
    ''' result.
    ''' </summary>
    Public Function busca_cliente(wn_tipobusca As Integer) As Boolean

        Dim wc_pesquisa As String = ""
        Dim wn_tipo As Integer

        If wn_tipobusca = 1 Then

            If consiste_campos() = False Then

                Return False

            End If

            Select Case optFIltro.EditValue

                Case 1

                    wc_pesquisa = txtCPF.Text

                Case 2

                    wc_pesquisa = txtCNPJ.Text

                Case 3

                    wc_pesquisa = txtNome.Text

                Case 5

                    wc_pesquisa = txtContrato.Text

            End Select

        End If

        ' This rejects a CPF made only of zeros in mask form. For type 2 the search text is empty,
        ' so this check never blocks it.
        If optFIltro.EditValue = 1 Then

            If wc_pesquisa = "000.000.000-00" Then

                mensagem("Atenção!", "CPF inválido para busca.")
                Return False

            End If

        End If

        If wn_tipobusca = 1 Then

            ' The filter value itself is sent as the backend search type, so 1, 2, 3 or 5 reaches
            ' the filter routine unchanged.
            wn_tipo = optFIltro.EditValue

        Else

            wn_tipo = 4

        End If

        Try

            exibir_aguardando()

            Dim wtbResultado As DataTable

            If wc_tipoacesso = "D" Then

                wtbResultado = frmClientesCadastro_Filtrar(wn_wregcliente, wn_tipo, wc_pesquisa)

            Else

                Dim wsWeb As New webLordaNor.ServiceNVSoapClient

                wsWeb.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)

                Try
                    wtbResultado = wsWeb.frmClientesCadastro_Filtrar(wn_wregcliente, wn_tipo, wc_pesquisa)
                    wsWeb.Close()
                Catch
                    wsWeb.Abort()
                    Throw
                End Try

            End If

            fechar_aguardando()

            ' An empty result is reported as a failure, so the grid keeps showing the last
            ' successful search.
            If tb_Vazia(wtbResultado) = True Then

                erro_comum("Não foi possível processar consulta.")
                Return False

            End If

            tbClientes = wtbResultado

            ClientesBindingSource.DataSource = tbClientes

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' The boxes are trimmed in place, so the search uses the trimmed text. For example, a name of
    ''' " ab " becomes "ab", has length 2 and is rejected by the 3-character rule.
    ''' </summary>
    Public Function consiste_campos() As Boolean

        txtCPF.Text = Trim(txtCPF.Text)

        txtCNPJ.Text = Trim(txtCNPJ.Text)

        txtNome.Text = Trim(txtNome.Text)

        txtContrato.Text = Trim(txtContrato.Text)

        Select Case optFIltro.EditValue

            Case 1

                If txtCPF.Text = "" Then

                    mensagem("Atenção!", "Informe o CPF.")
                    txtCPF.Focus()
                    Return False

                End If

            Case 2

                If txtCNPJ.Text = "" Then

                    mensagem("Atenção!", "Informe o CNPJ.")
                    txtCNPJ.Focus()
                    Return False

                End If

            Case 3

                If txtNome.Text = "" Then

                    mensagem("Atenção!", "Informe parte do nome do cliente.")
                    txtNome.Focus()
                    Return False

                End If

                If Len(txtNome.Text) < 3 Then

                    mensagem("Atenção!", "Informe pelo menos 3 caracteres de parte do nome do cliente.")
                    txtNome.Focus()
                    Return False

                End If

            Case 5

                If txtContrato.Text = "" Then

                    mensagem("Atenção!", "Informe o número do contrato.")
                    txtContrato.Focus()
                    Return False

                End If

        End Select

        Return True

    End Function

    ''' <summary>
    ''' Needs a valid grid row and a passing valida_entrada_caixa check. It then puts the client
    ''' code into stCliente for the modal dialog to read.
    ''' </summary>
    Private Sub navReceber_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navReceber.LinkClicked
        If linha_valida(GridView1) = False Then

            Exit Sub

        End If

        If valida_entrada_caixa() = False Then

            Exit Sub

        End If

        ' The grid row index from wn_linhadev is applied directly to tbClientes rows.
        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        frmCredReceberParcela.ShowDialog()

    End Sub

    ''' <summary>
    ''' Same checks as the receive link, but opens the agreement dialog.
    ''' </summary>
    Private Sub navAcordo_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAcordo.LinkClicked
        If linha_valida(GridView1) = False Then

            Exit Sub

        End If

        If valida_entrada_caixa() = False Then

            Exit Sub

        End If

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        frmCredEfetivarAcodo.ShowDialog()

    End Sub

    ''' <summary>
    ''' Unlike the receive and agreement links, this one skips the valida_entrada_caixa check and
    ''' also passes the client name.
    ''' </summary>
    Private Sub navContratos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navContratos.LinkClicked

        If linha_valida(GridView1) = False Then

            Exit Sub

        End If

        stCliente.codigo = tbClientes.Rows(wn_linhadev(GridView1))("codigo")
        stCliente.nome = tbClientes.Rows(wn_linhadev(GridView1))("nome")
        frmCredContratosCliente.ShowDialog()


    End Sub

    ''' <summary>
    ''' Disposing closes the form; the next time it opens, Load reloads the tables.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
