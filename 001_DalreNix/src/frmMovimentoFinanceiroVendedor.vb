' Dialog that reassigns the seller of the sale selected in the financial movement grid. On load it
' fills a lookup with the store's active sellers and reads the sale code, back-office key, order
' code and current seller from the parent form's selected row. Confirming first asks a web service
' to change the seller in the back office, then updates the local sale and order headers in one
' transaction, and finally writes the new seller into the parent's row. The local update runs only
' after the remote call returns True, so a local failure leaves the two sides differing, and the
' user is told so.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmMovimentoFinanceiroVendedor
    Dim wn_codigovenda, wn_chaveretaguarda, wn_codigopedido, wn_vendedorantigo, wn_vendedornovo As Integer
    Dim tbVendedor As New DataTable
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The Win32 class style 0x200 removes the window's close box, so the dialog closes
            ' only through its own buttons, which dispose it.
            Const CP_NOCLOSE_BUTTON As Integer = &H200
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmMovimentoFinanceiroVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_tabelas_locais() = False Then
            ' A failed load disposes the form before the parent's grid row is read.
            Me.Dispose() : Exit Sub
        End If
        ' The row index comes from wn_linhadev applied to the parent's GridView1; the same index
        ' is used again after confirmation to write back the new seller.
        With frmMovimentoFinanceiro.tbMovimento.Rows(wn_linhadev(frmMovimentoFinanceiro.GridView1))
            wn_codigovenda = .Item("codigo")
            wn_chaveretaguarda = .Item("chaveretaguarda")
            wn_codigopedido = .Item("cod_pedido")
            wn_vendedorantigo = .Item("cod_vendedor")
            LabelControl1.Text = find_dataset(tbVendedor, "codigo", "descricao", wn_vendedorantigo)
        End With
        ' Defaults the lookup to the first seller by description; Rows(0) exists because an empty
        ' table already failed loading.
        LookUpEdit1.EditValue = tbVendedor.Rows(0).Item("codigo")
    End Sub
    Function carregar_tabelas_locais() As Boolean
        tbVendedor.Rows.Clear()
        Try
            exibir_aguardando()
            ' Only active sellers of the current store are listed, bound through
            ' VendedorBindingSource to the lookup.
            tbVendedor = RotinasDados.carrega_cadastro_query_int("select * from vendedor where cod_loja=@pvalor and ativo=1 order by descricao", VariaveisPublicas.stLoja.codigo)
            fechar_aguardando()
            If tb_Vazia(tbVendedor) Then
                erro_comum("Não foi possível carregar tabelas locais.") : Return False
            End If
            VendedorBindingSource.DataSource = tbVendedor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message) : Return False
        End Try
    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim ret As Boolean
        wn_vendedornovo = LookUpEdit1.EditValue
        ' Choosing the current seller is rejected before any remote or local change.
        If wn_vendedorantigo = wn_vendedornovo Then
            mensagem("Atenção!", "Para corrigir você deve informar um vendedor diferente do atual.") : Exit Sub
        End If
        If confirma("Corrigir", "Confirma correção do vendedor ?") = False Then
            Exit Sub
        End If
        exibir_aguardando()
        ' Access type "D" calls WebServiceLocal; any other value uses a SOAP client pointed at
        ' wc_cnWeb. In both paths any exception is turned into ret = False.
        If wc_tipoacesso = "D" Then
            Try
                ret = WebServiceLocal.corrigir_vendedor(VariaveisPublicas.wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguarda, wn_vendedornovo)
            Catch ex As Exception
                ret = False
            End Try
        Else
            Try
                Dim ob As New webLordaNor.ServiceNVSoapClient()
                Try
                    ob.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ret = ob.corrigir_vendedor(VariaveisPublicas.wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguarda, wn_vendedornovo)
                Finally
                    ' Abort in Finally releases the client channel whether the call succeeded or
                    ' threw.
                    ob.Abort()
                End Try
            Catch ex As Exception
                ret = False
            End Try
        End If
        fechar_aguardando()
        If ret = False Then
            erro_comum("Não foi possível corrigir o vendedor. Verifique sua conexão com a Internet e/ou tente mais tarde.") : Exit Sub
        End If
        ' Atualizo a venda
        Dim cmAux As New SqlCommand
        cmAux.Connection = VariaveisPublicas.cnLoja
        cmAux.CommandText = "update venda_cabec set cod_vendedor=@pcod_vendedor where codigo=@pcodigo"
        cmAux.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cmAux.Parameters.Add("pcodigo", SqlDbType.Int)
        cmAux.Parameters("pcod_vendedor").Value = wn_vendedornovo
        cmAux.Parameters("pcodigo").Value = wn_codigovenda
        Dim cmAux2 As New SqlCommand
        cmAux2.Connection = VariaveisPublicas.cnLoja
        cmAux2.CommandText = "update pedido_cabec set cod_vendedor=@pcod_vendedor where codigo=@pcodigo"
        cmAux2.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cmAux2.Parameters.Add("pcodigo", SqlDbType.Int)
        cmAux2.Parameters("pcod_vendedor").Value = wn_vendedornovo
        cmAux2.Parameters("pcodigo").Value = wn_codigopedido
        ' Both updates share one transaction so the sale and its order header change together or
        ' not at all.
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cnLoja)
            trans = cnLoja.BeginTransaction
            cmAux.Transaction = trans
            cmAux2.Transaction = trans
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try
        Try
            cmAux.ExecuteNonQuery()
            cmAux2.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cnLoja)
        Catch ex As Exception
            ' The back office was already changed here, so the rollback leaves the store and back
            ' office holding different sellers.
            trans.Rollback()
            fechar_cn(cnLoja)
            erro_comum("Atenção! O vendedor foi corrigido na retaguarda, porém não foi corrgido na loja. Entre em contato com o suporte do sistema.")
            Me.Dispose()
            Exit Sub
        End Try
        With frmMovimentoFinanceiro.tbMovimento.Rows(wn_linhadev(frmMovimentoFinanceiro.GridView1))
            .Item("cod_vendedor") = wn_vendedornovo
            ' AcceptChanges keeps the edited row from showing as a pending change in the parent's
            ' table.
            .AcceptChanges()
        End With

        mensagem("Atenção!", "Vendedor corrigido com sucesso.")
        Me.Dispose()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
