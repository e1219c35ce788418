' Lists the store's pending bags ("sacolas") in a grid and offers four actions on the selected
' one: open it, edit its customer, return it without sales, or cancel it. tbPendentes is loaded
' once when the form loads and bound to GridView1. The data comes from WebServiceLocal when
' wc_tipoacesso is "D", and otherwise from a SOAP client pointed at wc_cnWeb. The two status
' actions go through operacao_sacola, which asks the same source to change the bag's status. When
' the service accepts, Abrir_pedido_sacola updates the linked order and adds it to venda_fila in
' the store database. The row is then dropped locally instead of reloading.
Imports System.ServiceModel

Namespace DalreNix
Public Class frmSacolasPendentes
    ''' <summary>
    ''' Every handler reads this table by the index wn_linhadev(GridView1) returns, so those lookups
    ''' depend on its row order.
    ''' </summary>
    Public tbPendentes As New DataTable
    Private Sub frmSacolasPendentes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' carrega_dataset has already shown its own error, so a failed load just disposes the form
        ' before the user can work with it.
        If carrega_dataset() = False Then
            Me.Dispose()
        End If
    End Sub
    Public Function carrega_dataset() As Boolean
        tbPendentes.Rows.Clear()
        Try
            exibir_aguardando()
            ' vf records whether the chosen service call threw, so the wait indicator is closed
            ' once before any message is shown.
            Dim vf As Boolean = True
            If wc_tipoacesso = "D" Then
                Try
                    tbPendentes = WebServiceLocal.Sacola_Pendentes_Retorno(wn_wregcliente, stLoja.codigo)
                Catch ex As Exception
                    vf = False
                End Try
            Else
                Try
                    Using webn As New webLordaNor.ServiceNVSoapClient
                        ' The address comes from wc_cnWeb at run time, and Using disposes the
                        ' client after this single call.
                        webn.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                        tbPendentes = webn.Sacola_Pendentes_Retorno(wn_wregcliente, stLoja.codigo)
                    End Using
                Catch ex As Exception
                    vf = False
                End Try
            End If
            fechar_aguardando()
            If vf = False Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If
            ' A table with no columns counts as an access failure. A table with columns but zero
            ' rows still binds and returns True.
            If tbPendentes.Columns.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If
            SacolapendenteBindingSource.DataSource = tbPendentes
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' linha_valida must pass before any handler reads tbPendentes, so nothing indexes a
        ' missing row.
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        frmSacolaRetorno.ShowDialog()
    End Sub

    Private Sub navCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCliente.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim wn_codcliente As Integer
        wn_codcliente = tbPendentes.Rows(wn_linhadev(GridView1))("codcliente")
        ' stCliente is filled before the dialog opens: the customer code from column codcliente,
        ' clientesacola set to True, this form's name, and confirma reset to False.
        stCliente.codigo = wn_codcliente
        stCliente.clientesacola = True
        stCliente.nomeform = Me.Name
        stCliente.confirma = False
        frmCadastroCliente.ShowDialog()
    End Sub

    Private Sub navSemVenda_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSemVenda.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        ' Status 5 marks a return without sales and the cancel handler passes 4. Value and
        ' quantity go as 0 in both cases.
        Dim wn_status As Integer = 5
        If confirma("Sem Venda", "Confirma retorno da Sacola sem Vendas ?") = False Then
            Exit Sub
        End If
        Dim wn_codigosacola As Integer = tbPendentes.Rows(wn_linhadev(GridView1))("codigosacola")
        Dim wn_codigopedido As Integer = tbPendentes.Rows(wn_linhadev(GridView1))("pedidogerou")
        If operacao_sacola(wn_codigosacola, wn_status, 0, 0, wn_codigopedido) = True Then
            ' Delete followed by AcceptChanges removes the row outright instead of leaving it
            ' marked Deleted, so the grid drops it and later index lookups skip it.
            tbPendentes.Rows(wn_linhadev(GridView1)).Delete()
            tbPendentes.AcceptChanges()
            mensagem("Atenção!", "Retorno sem Vendas efetuado.")
        End If
    End Sub

    Private Sub navCancelarSacola_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelarSacola.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        If confirma("Cancelar", "Confirma cancelamento da Sacola ?") = False Then
            Exit Sub
        End If
        Dim wn_status As Integer = 4
        Dim wn_codigosacola As Integer = tbPendentes.Rows(wn_linhadev(GridView1))("codigosacola")
        Dim wn_codigopedido As Integer = tbPendentes.Rows(wn_linhadev(GridView1))("pedidogerou")
        If operacao_sacola(wn_codigosacola, wn_status, 0, 0, wn_codigopedido) = True Then
            tbPendentes.Rows(wn_linhadev(GridView1)).Delete()
            tbPendentes.AcceptChanges()
            mensagem("Atenção!", "Cancelamento efetuado.")
        End If
    End Sub
    ''' <summary>
    ''' Returns False when the service call throws or when row 0 of its reply has vf False. In
    ''' either case it shows an error first. Otherwise it updates the order and returns True.
    ''' Example: cancelling bag 123 sends status 4, and if vf comes back True, Abrir_pedido_sacola
    ''' runs with that row's pedidogerou.
    ''' </summary>
    Public Function operacao_sacola(ByVal wn_codigosacola As Integer,
                                    ByVal wn_status As Integer,
                                    ByVal wn_valor As Single,
                                    ByVal wn_qtd As Integer,
                                    ByVal wn_codigopedido As Integer) As Boolean
        Dim tbRet As New DataTable
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbRet = WebServiceLocal.Sacola_MudarStatus_VoltaEstoque(wn_wregcliente, stLoja.codigo, wn_codigosacola, wn_status, wn_valor, wn_qtd, stUsuario.codigo)
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(Err.Description)
                Return False
            End Try
        Else
            Try
                Using webn As New webLordaNor.ServiceNVSoapClient
                    webn.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                    tbRet = webn.Sacola_MudarStatus_VoltaEstoque(wn_wregcliente, stLoja.codigo, wn_codigosacola, wn_status, wn_valor, wn_qtd, stUsuario.codigo)
                End Using
            Catch ex As Exception
                fechar_aguardando()
                erro_comum(Err.Description)
                Return False
            End Try
        End If
        fechar_aguardando()
        ' The service reports refusal through the vf and mensagem columns of its first row rather
        ' than by throwing.
        If tbRet.Rows(0)("vf") = False Then
            erro_comum(tbRet.Rows(0)("mensagem"))
            Return False
        End If
        Abrir_pedido_sacola(wn_codigopedido)
        Return True
    End Function
    ''' <summary>
    ''' Sets the order's cod_status to 1, clears cod_sacolagerou, and inserts a venda_fila row with
    ''' tiporegistro 6 and chave equal to the order code. Both statements run in one transaction on
    ''' cnLoja.
    ''' </summary>
    Public Function Abrir_pedido_sacola(ByVal wn_codigopedido As Integer) As Boolean
        Dim CmdCab As New SqlClient.SqlCommand
        CmdCab.Connection = cnLoja
        CmdCab.CommandText = "update pedido_cabec set " &
                                 "cod_status=1," &
                                 "cod_sacolagerou=null " &
                              "where codigo=@pcodigo"
        CmdCab.Parameters.Add("pcodigo", SqlDbType.Int)
        CmdCab.Parameters("pcodigo").Value = wn_codigopedido

        Dim CmdVenda As New SqlClient.SqlCommand
        CmdVenda.Connection = cnLoja
        CmdVenda.CommandText = "insert into venda_fila " &
                               "(tiporegistro," &
                                "chave) " &
                                "values " &
                                "(@ptiporegistro," &
                                "@pchave)"
        CmdVenda.Parameters.Add("ptiporegistro", SqlDbType.Int)
        CmdVenda.Parameters.Add("pchave", SqlDbType.Int)
        CmdVenda.Parameters("ptiporegistro").Value = 6
        CmdVenda.Parameters("pchave").Value = wn_codigopedido
        Dim sqlTran As SqlClient.SqlTransaction
        Try
            abrir_cnSQL(cnLoja)
            ' SqlClient requires every command run on a connection with an open transaction to
            ' carry that transaction, so both commands are enlisted here.
            sqlTran = cnLoja.BeginTransaction
            CmdCab.Transaction = sqlTran
            CmdVenda.Transaction = sqlTran
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try
        Try
            CmdCab.ExecuteNonQuery()
            CmdVenda.ExecuteNonQuery()
            sqlTran.Commit()
            fechar_cn(cnLoja)
            ' The queue bar is refreshed only after the commit, once the venda_fila row exists.
            acerta_barra_fila()
        Catch ex As Exception
            ' Rolling back undoes the order update if the venda_fila insert failed, so neither
            ' change persists.
            If sqlTran IsNot Nothing Then
                sqlTran.Rollback()
            End If
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try
        Return True
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form without reloading or saving anything.
        Me.Dispose()
    End Sub
End Class
End Namespace
