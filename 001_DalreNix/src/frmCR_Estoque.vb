' Lets the user look up a store's stock grouped by brand and then open a stock screen for one
' model. On load, carrega_tabelas_locais fills the brand lookup; if that fails, the form disposes
' itself. The radio group decides whether the query sends the selected brand code or 0. The query
' button fetches the table either from WebServiceLocal or from a SOAP client aimed at wc_cnWeb,
' depending on wc_tipoacesso, and binds the result to the grid. The stock link copies the focused
' row's model fields into the shared VariaveisPublicas.stModelo before opening the next dialog.
Namespace DalreNix
Public Class frmCR_Estoque

    ''' <summary>
    ''' OR-ing this class style into CreateParams disables the window's close button, so navSair is
    ''' the way out of the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Dim tbMarcas As New DataTable
    Public tbestoque_por_marca As New DataTable

    Private Sub frmCR_Estoque_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Without brands the form cannot work, so a failed load disposes it before it is shown.
        If carrega_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        tbestoque_por_marca.Rows.Clear()

        Me.RadioGroup1.EditValue = 1
        ' Preselects the first loaded brand, which matches RadioGroup1 starting on option 1.
        Me.LookUpEdit1.EditValue = Me.tbMarcas.Rows(0).Item("codigo")
        Me.LookUpEdit1.Enabled = True

    End Sub
    Public Function carrega_tabelas_locais() As Boolean

        Me.tbMarcas.Rows.Clear()

        Try
            exibir_aguardando()
            Me.tbMarcas = carrega_cadastro_padrao("marca", "descricao", "")
            fechar_aguardando()

            If tb_Vazia(Me.tbMarcas) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False

            End If

            Me.MarcaBindingSource.DataSource = Me.tbMarcas

            Return True


        Catch ex As Exception
            ' Closes the wait indicator if the exception came between opening and closing it.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try


    End Function

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged

        ' Option 1 filters by the chosen brand; any other value disables the lookup, and the query
        ' then sends 0.
        If Me.RadioGroup1.EditValue = 1 Then
            Me.LookUpEdit1.Enabled = True
        Else
            Me.LookUpEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim wn_codmarca As Integer = 0

        If Me.RadioGroup1.EditValue = 1 Then
            wn_codmarca = Me.LookUpEdit1.EditValue
        End If


        Try
            exibir_aguardando()
            ' Both access branches set this flag on failure, so the same message is shown for
            ' either path.
            Dim wlb_ret As Boolean = True

            'chama webservice
            If VariaveisPublicas.wc_tipoacesso = "D" Then
                Try
                    Me.tbestoque_por_marca = WebServiceLocal.dsCR_estoque_por_marca_loja(
                        VariaveisPublicas.wn_wregcliente, wn_codmarca, VariaveisPublicas.stLoja.codigo)

                Catch ex As Exception
                    wlb_ret = False
                End Try
            Else
                ' Declared outside the Try so the Catch can call Abort on a client whose call or
                ' Close threw.
                Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
                Try
                    ws = New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)
                    Me.tbestoque_por_marca = ws.dsCR_estoque_por_marca_loja(
                        VariaveisPublicas.wn_wregcliente, wn_codmarca, VariaveisPublicas.stLoja.codigo)
                    ws.Close()

                Catch ex As Exception
                    wlb_ret = False
                    If ws IsNot Nothing Then ws.Abort()
                End Try

            End If

            fechar_aguardando()

            If wlb_ret = False Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Exit Sub

            End If

            ' A returned table with no columns is treated as the same access failure.
            If Me.tbestoque_por_marca.Columns.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Exit Sub

            End If

            Me.EstoquepormarcaBindingSource.DataSource = Me.tbestoque_por_marca

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
        End Try


    End Sub

    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked

        botao_imprimir(Me.GridControl1, Me.GridView1, "Estoque por Marca", False)

    End Sub

    Private Sub navEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEstoque.LinkClicked

        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        If linha_valida(Me.GridView1) = False Then
            Exit Sub
        End If

        ' wn_linhadev gives the data row behind the grid's focused row, and its model fields are
        ' stored in stModelo for the dialog opened below.
        With Me.tbestoque_por_marca.Rows(wn_linhadev(Me.GridView1))
            VariaveisPublicas.stModelo.cod_modelo = .Item("codigo_modelo")
            VariaveisPublicas.stModelo.descr_modelo = .Item("modelo_descricao")
            VariaveisPublicas.stModelo.descr_marca = .Item("marca_descricao")
        End With

        ' Stores that use transfers between stores get the transfer screen instead of the plain
        ' stock screen.
        If VariaveisPublicas.stLoja.estoquetransferencia Then
            'se trabalha com estoque entre lojas - redireciona para nova tela
            frmTransferenciaEstoque.ShowDialog(
            )
        Else

            frmEstoque.ShowDialog()

        End If

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()

    End Sub
End Class
End Namespace
