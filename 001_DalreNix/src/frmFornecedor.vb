' Supplier lookup form: the user types at least two characters of a supplier name, and the search
' runs either as a direct call or through a web service client, depending on wc_tipoacesso. The
' resulting table is kept in tb and bound to the grid. Selecting a row copies its codigo and
' fantasia into stFornecedor with confirma set to True, then disposes the form. Leaving disposes
' the form without touching stFornecedor.
Imports DevExpress.XtraNavBar
Imports System.ServiceModel

Namespace DalreNix
Public Class frmFornecedor
    ''' <summary>
    ''' Replaced only after a search returns a table with columns, so a failed search leaves the
    ''' previous results in the grid.
    ''' </summary>
    Dim tb As New Data.DataTable
    Private Sub frmFornecedor_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.TextEdit1.Text = ""
        DsRecebimento.fornecedor.Rows.Clear()
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        filtrar_parte_nome_fornecedor()
    End Sub
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            Call filtrar_parte_nome_fornecedor()
        End If
    End Sub
    Public Function filtrar_parte_nome_fornecedor()
        If Trim(Me.TextEdit1.Text) = "" Then
            Return False
        End If
        ' Trimmed text is written back before the length check and the search, so " ab " becomes
        ' "ab" and passes.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If Len(TextEdit1.Text) < 2 Then
            Call mensagem("Atenção!", "Informe pelo menos 2 caracteres de parte do nome do Fornecedor.")
            Return False
        End If
        Dim varconexao As Boolean = True
        Dim tbNovo As Data.DataTable = Nothing
        Call exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbNovo = buscar_fornecedor(wn_wregcliente, TextEdit1.Text)
            Catch ex As Exception
                varconexao = False
            End Try
        Else
            Dim cliente As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                cliente = New webLordaNor.ServiceNVSoapClient
                cliente.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbNovo = cliente.buscar_fornecedor(wn_wregcliente, TextEdit1.Text)
                ' Close runs on success; Abort in the catch releases the client if the call
                ' failed.
                cliente.Close()
            Catch ex As Exception
                If cliente IsNot Nothing Then cliente.Abort()
                varconexao = False
            End Try
        End If
        ' The wait indicator is closed on both paths before any error message appears.
        fechar_aguardando()
        If varconexao = False Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' A missing table, or one without columns, counts as a database failure.
        If tbNovo Is Nothing OrElse tbNovo.Columns.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        tb = tbNovo
        GridControl1.DataSource = tb
        Return True
    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If
        ' The row is read from tb, the table bound to the grid, once linha_valida accepts the
        ' current line.
        Dim row As DataRow = tb.Rows(wn_linhadev(GridView1))
        With stFornecedor
            .confirma = True
            .codigo = row("codigo")
            .fantasia = row("fantasia")
        End With
        row = Nothing
        Me.Dispose()
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
