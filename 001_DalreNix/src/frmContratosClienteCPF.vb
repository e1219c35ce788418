' Lets the user look up a customer's contracts by CPF and choose one. Loading resets the form so
' only the search area is active. The search button validates the CPF, fills tbContratos from a
' local or remote web service depending on wc_tipoacesso, then locks the search area and shows the
' grid. Confirming stores the chosen row's ncontrato in stFormasDiversas.ncontrato and disposes
' the form; cancelling clears that value.
Imports DalreNix.webLordaNor

Namespace DalreNix
Public Class frmContratosClienteCPF

    ''' <summary>
    ''' Filled by carregar_contratos and read by cmdConfirma_Click to get the selected contract.
    ''' </summary>
    Dim tbContratos As New DataTable

    Private Sub frmContratosClienteCPF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtCPF.Text = ""
        fraBusca.Enabled = True
        fraCliente.Visible = False
        GridControl1.Visible = False
        cmdConfirma.Visible = False

    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        If Not consiste_campos() Then Exit Sub

        If Not carregar_contratos() Then Exit Sub

        fraBusca.Enabled = False

        fraCliente.Visible = True
        GridControl1.Visible = True
        cmdConfirma.Visible = True

    End Sub
    ''' <summary>
    ''' Returns False, with the same error message, when the service call throws or the returned
    ''' table has no columns. A table with columns but no rows still succeeds. Exceptions are caught
    ''' inside, so fechar_aguardando is always reached.
    ''' </summary>
    Function carregar_contratos() As Boolean

        Dim bServer As Boolean = True

        exibir_aguardando()

        If wc_tipoacesso = "D" Then

            Try
                tbContratos = WebServiceLocal.frmCredCarregaContratoCPF(wn_wregcliente, txtCPF.Text)

            Catch ex As Exception
                bServer = False

            End Try

        Else

            Try
                Dim ClsLordaNor As New webLordaNor.ServiceNVSoapClient
                Try
                    ClsLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbContratos = ClsLordaNor.frmCredCarregaContratoCPF(wn_wregcliente, txtCPF.Text)
                Finally
                    ' Abort runs in Finally, so the client is torn down whether the call succeeds
                    ' or throws.
                    ClsLordaNor.Abort()
                End Try

            Catch ex As Exception
                bServer = False

            End Try

        End If

        fechar_aguardando()

        If Not bServer Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        If tbContratos.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ContratoscpfBindingSource.DataSource = tbContratos

        Return True


    End Function
    Function consiste_campos() As Boolean

        'CPF 

        txtCPF.Text = Trim(txtCPF.Text)

        ' Trimming above means whitespace-only input is rejected here as empty.
        If txtCPF.Text = "" Then
            mensagem("Atenção!", "Informe o CPF.")
            txtCPF.Focus()
            Return False
        End If

        If txtCPF.Text = "000.000.000-00" Then
            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Return False
        End If

        If Not Valida_CPF(txtCPF.Text) Then
            mensagem("Atenção!", "CPF inválido.")
            txtCPF.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If Not linha_valida(GridView1) Then Exit Sub

        stFormasDiversas.ncontrato = CStr(tbContratos.Rows(wn_linhadev(GridView1)).Item("ncontrato"))

        Me.Dispose()

    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Cleared on cancel so no contract number from an earlier selection is left behind.
        stFormasDiversas.ncontrato = ""
        Me.Dispose()
    End Sub
End Class
End Namespace
