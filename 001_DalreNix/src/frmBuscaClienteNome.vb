' Searches clients by name. Pressing Enter or the advance button trims the name and fetches
' matching rows from the local service when wc_tipoacesso is "D", otherwise from a SOAP client
' aimed at wc_cnWeb. The rows are then bound to the grid. Selecting a row copies its keys into
' stBuscaCliente and disposes the form.
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmBuscaClienteNome
    Private tbClientes As DataTable = New DataTable

    Private Sub frmBuscaClienteNome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.txtNome.Text = ""
        ' Clears earlier results held in the bound dataset so the form opens with an empty list.
        DsClientes.busca_cliente.Rows.Clear()
    End Sub

    Private Sub txtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNome.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then buscar_cliente()
    End Sub
    Private Sub cmdAvancar_Click(sender As Object, e As EventArgs) Handles cmdAvancar.Click
        buscar_cliente()
    End Sub
    Public Function buscar_cliente()
        txtNome.Text = Trim(txtNome.Text)
        ' A blank name returns False before any service is called.
        If txtNome.Text = "" Then Return False
        tbClientes.Rows.Clear()

        exibir_aguardando()
        If wc_tipoacesso = "D" Then 'local
            Try
                tbClientes = WebServiceLocal.buscar_cliente_nome(wn_wregcliente, txtNome.Text)
            Catch ex As Exception
                ' On a failed call the columns are cleared, so the tb_Vazia check below reports
                ' the failure.
                tbClientes.Columns.Clear()
            End Try

        Else
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbClientes = ws.buscar_cliente_nome(wn_wregcliente, txtNome.Text)
            Catch ex As Exception
                tbClientes.Columns.Clear()
            Finally
                ' Aborts the SOAP client on both success and failure.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        fechar_aguardando()

        If tb_Vazia(tbClientes) Then
            erro_comum("Não foi possível carregar tabelas do Servidor.")
            Return False
        End If

        BuscaclienteBindingSource.DataSource = tbClientes

        Return True
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Return

        ' The row is read from tbClientes at the index that wn_linhadev gives for GridView1.
        With tbClientes.Rows(wn_linhadev(GridView1))
            stBuscaCliente.codpessoa = .Item("codpessoa")
            stBuscaCliente.cpf = .Item("cpf")
            stBuscaCliente.cnpj = .Item("cnpj")
            ' Setting confirma to True marks a real selection. navSair disposes the form without
            ' setting it.
            stBuscaCliente.confirma = True
        End With

        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
