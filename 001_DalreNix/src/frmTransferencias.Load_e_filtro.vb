' Loads the transfer lists into the form's three grids and lets the user reload the first grid by
' typing a numeric code. Each loader gets a DataTable either by calling WebServiceLocal directly,
' when the access mode is "D", or through a SOAP client pointed at wc_cnWeb. It stores the table
' in a shared field (tb1, tb2 or tb3) and binds it to its grid. On load the steps run in a chain,
' so any failure stops the remaining steps and disposes the form.
Namespace DalreNix
Partial Public Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Starts from the base parameters and ORs in only the CP_NOCLOSE_BUTTON bit, so every other
    ''' window style is kept when the window is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams

            cp.ClassStyle = cp.ClassStyle Or CP_NOCLOSE_BUTTON

            Return cp
        End Get
    End Property

#End Region

    Private Sub frmTransferencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each step below runs only while this is still True, so the first failure skips every
        ' later load.
        Dim wl_retorno As Boolean = True

        ' One wait indicator covers the whole load, which is why each loader gets False and does
        ' not open or close its own.
        Rotinas.exibir_aguardando()

        wl_retorno = filtro_basicas(False)

        If wl_retorno = True Then
            ' The first grid starts with type 1 and code 0, while the button editor reloads with
            ' type 0 and the typed code.
            wl_retorno = filtro(1, 0, False)
        End If

        If wl_retorno = True Then
            wl_retorno = filtro_pendentes_saida(False)
        End If

        If wl_retorno = True Then
            wl_retorno = filtro_pendentes_entrada(False)
        End If

        If wl_retorno = True Then
            wl_retorno = filtro_canaismarketplace()
        End If

        Rotinas.fechar_aguardando()

        ' Shows the first tab only when all five steps succeeded. Otherwise the form is disposed
        ' instead of being shown.
        If wl_retorno = True Then
            XtraTabControl1.SelectedTabPageIndex = 0
        Else
            MyBase.Dispose()
        End If
    End Sub

    Private Sub RepositoryItemButtonEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        Dim bt As DevExpress.XtraEditors.BaseEdit = sender

        ' Outside the load chain, so splash is True and this call shows its own wait indicator.
        ' The Boolean result is ignored.
        filtro(0, bt.EditValue, True)
    End Sub

    Private Sub RepositoryItemButtonEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RepositoryItemButtonEdit1.KeyPress
        ' Setting Handled to True drops the keystroke, so the routine's result decides which
        ' characters reach the editor.
        e.Handled = Rotinas.so_numeros_dev_button(e)
    End Sub

    Private Sub RepositoryItemButtonEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles RepositoryItemButtonEdit1.KeyDown
        ' Enter triggers the same reload as the button click.
        If e.KeyCode = Keys.Enter Then
            Dim bt As DevExpress.XtraEditors.BaseEdit = sender

            filtro(0, bt.EditValue, True)
        End If
    End Sub

    ''' <summary>
    ''' Returns False after showing an error when the call throws or the table has no columns. Only
    ''' on success does it replace tb1 and GridControl1's data source.
    ''' </summary>
    Function filtro(wn_tipo As Integer, wn_codigo As Integer, wl_splash As Boolean) As Boolean
        Dim wl_retorno As Boolean = True

        If wl_splash = True Then
            Rotinas.exibir_aguardando()
        End If


        ' In access mode "D" the WebServiceLocal call is made directly. Any other mode goes
        ' through the SOAP service.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tb1 = WebServiceLocal.carregar_transferencias_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, wn_tipo, wn_codigo)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else
            Dim webMate As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                webMate = New webLordaNor.ServiceNVSoapClient
                ' Overrides the endpoint with the address held in wc_cnWeb, so every call targets
                ' the address set at run time.
                webMate.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                tb1 = webMate.carregar_transferencias_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo, wn_tipo, wn_codigo)
                webMate.Close()
            Catch ex As Exception
                ' Abort, not Close, is used here, because a faulted WCF channel cannot be closed
                ' normally.
                If webMate IsNot Nothing Then webMate.Abort()
                wl_retorno = False
            End Try
        End If

        If wl_splash = True Then
            Rotinas.fechar_aguardando()
        End If

        If wl_retorno = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' A table with zero columns counts as a failed access, even when no exception was thrown.
        If tb1.Columns.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' Binding happens only after both checks pass, so on failure the grid keeps its previous
        ' data.
        GridControl1.DataSource = tb1

        Return wl_retorno
    End Function

    ''' <summary>
    ''' Follows the same path as filtro, with no type or code arguments. It fills tb2 and binds it
    ''' to GridControl2.
    ''' </summary>
    Function filtro_pendentes_saida(wl_splash As Boolean) As Boolean
        Dim wl_retorno As Boolean = True

        If wl_splash = True Then
            Rotinas.exibir_aguardando()
        End If

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tb2 = WebServiceLocal.carregar_transferencias_PSaida_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else
            Dim webMate As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                webMate = New webLordaNor.ServiceNVSoapClient
                webMate.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                tb2 = webMate.carregar_transferencias_PSaida_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo)
                webMate.Close()
            Catch ex As Exception
                If webMate IsNot Nothing Then webMate.Abort()
                wl_retorno = False
            End Try
        End If

        If wl_splash = True Then
            Rotinas.fechar_aguardando()
        End If

        If wl_retorno = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tb2.Columns.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        GridControl2.DataSource = tb2

        Return wl_retorno
    End Function

    ''' <summary>
    ''' Follows the same path as filtro_pendentes_saida, but fills tb3 and binds it to GridControl3.
    ''' </summary>
    Function filtro_pendentes_entrada(wl_splash As Boolean) As Boolean
        Dim wl_retorno As Boolean = True

        If wl_splash = True Then
            Rotinas.exibir_aguardando()
        End If

        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                tb3 = WebServiceLocal.carregar_transferencias_PEntrada_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo)
            Catch ex As Exception
                wl_retorno = False
            End Try
        Else
            Dim webMate As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                webMate = New webLordaNor.ServiceNVSoapClient
                webMate.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                tb3 = webMate.carregar_transferencias_PEntrada_servidor(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stLoja.codigo)
                webMate.Close()
            Catch ex As Exception
                If webMate IsNot Nothing Then webMate.Abort()
                wl_retorno = False
            End Try
        End If

        If wl_splash = True Then
            Rotinas.fechar_aguardando()
        End If

        If wl_retorno = False Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tb3.Columns.Count = 0 Then
            Rotinas.erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        GridControl3.DataSource = tb3

        Return wl_retorno
    End Function
End Class
End Namespace
