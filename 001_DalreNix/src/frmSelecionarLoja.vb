' Loads the store list (code, trade name and abbreviation) and binds it to the grid so the user
' can pick one. Choosing a store copies its fields into the shared stLojaDeposito, sets confirma
' to True and disposes the form. If loading fails or returns no rows, the form disposes itself
' during Load.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DalreNix
Public Class frmSelecionarLoja

    Dim tbLoja As New DataTable
    Private Sub frmSelecionarLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carrega_datasets() Then Dispose()
    End Sub
    Public Function carrega_datasets() As Boolean
        tbLoja.Rows.Clear()
        exibir_aguardando()
        Dim wb_retorno As Boolean = True

        ' When the access type is "D", the helper is called directly. Any other value goes through
        ' the SOAP client. Both paths request the same table, columns and ordering.
        If wc_tipoacesso = "D" Then
            Try
                tbLoja = web_carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,siglaloja", "codigo", "")
            Catch ex As Exception
                wb_retorno = False
            End Try
        Else
            Try
                Using web As New webLordaNor.ServiceNVSoapClient()
                    ' The endpoint is replaced with wc_cnWeb before the call, so the configured
                    ' address is used instead of the client's default.
                    web.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbLoja = web.web_carrega_cadastro_padrao_campos(wn_wregcliente, "loja", "codigo,fantasia,siglaloja", "codigo", "")
                End Using
            Catch ex As Exception
                wb_retorno = False
            End Try
        End If
        fechar_aguardando()

        ' An exception on either path only clears wb_retorno. Its detail is discarded and the
        ' generic message is shown.
        If Not wb_retorno Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ''Validações: Tabela vazia 
        If tb_Vazia(tbLoja) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        LojaBindingSource.DataSource = tbLoja
        Return wb_retorno
    End Function

    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If Not linha_valida(GridView1) Then Exit Sub
        ' The index from wn_linhadev is used directly against tbLoja, so the grid rows must stay
        ' in the table's order.
        Dim wrow As DataRow = tbLoja.Rows(wn_linhadev(GridView1))

        stLojaDeposito.confirma = True
        stLojaDeposito.codigo = wrow("codigo")
        stLojaDeposito.siglaloja = tbLoja.Rows(wn_linhadev(GridView1))("siglaloja")
        stLojaDeposito.fantasia = tbLoja.Rows(wn_linhadev(GridView1))("fantasia")
        wrow = Nothing
        Dispose()
    End Sub

    ''' <summary>
    ''' Leaves stLojaDeposito untouched, so confirma keeps whatever value it had before.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
End Namespace
