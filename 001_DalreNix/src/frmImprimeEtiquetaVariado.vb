' Builds a list of products to print labels for, then hands it to the label printing routine.
' Products are added by typing a code or by picking a model, then a color and size, in other
' dialogs. Each product becomes a row of DsVenda.pedidovenda, and its cod_modelocor is recorded
' once in tbModeloCor. At print time tbModeloCor goes to a web service, which returns last receipt
' dates into tbdtrecebeult. Each row's date is looked up there while the print table is filled.
' Rows can be deleted from the grid beforehand.
Imports System.ServiceModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraReports.UI
Imports Newtonsoft
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DalreNix
Public Class frmImprimeEtiquetaVariado
    ''' <summary>
    ''' Table returned by the service, reloaded on each print; buscar_dtrecebeult reads its "codigo"
    ''' and "dtrecebeult" columns.
    ''' </summary>
    Dim tbdtrecebeult As New DataTable
    ''' <summary>
    ''' Distinct cod_modelocor values of the added products, kept by incluir_modelo_cor and sent to
    ''' the service.
    ''' </summary>
    Dim tbModeloCor As New DataTable("modelo_cor")

    Private Sub frmImprimeEtiquetaVariado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' stEtiqueta.padrao_outras sets both the title and, later, the label standard passed to
        ' the printing routine.
        If stEtiqueta.padrao_outras = "P" Then
            Me.Text = "Imprimir Etiquetas Variadas"

        Else
            Me.Text = "Imprimir Outras Etiquetas"
        End If

        txtProduto.Text = ""
        chkCompletar.Checked = marca_box_produto()

        ' Empties the list and rebuilds tbModeloCor with its single column, so each opening of the
        ' form starts from nothing.
        DsVenda.pedidovenda.Rows.Clear()
        tbModeloCor.Columns.Clear()
        tbModeloCor.Rows.Clear()
        tbModeloCor.Columns.Add("cod_modelocor", GetType(Integer))

        If stEtiqueta.padrao_outras = "P" Then
            ' In "P" mode the description is read-only; otherwise it becomes editable only for the
            ' four client registrations listed.
            GridView1.Columns("descricao").OptionsColumn.AllowEdit = False
            GridView1.Columns("descricao").OptionsColumn.AllowFocus = False
        Else
            If wn_registrocliente = 2048620 Or wn_registrocliente = 2070200 Or wn_registrocliente = 2082640 Or wn_registrocliente = 5001609 Then
                GridView1.Columns("descricao").OptionsColumn.AllowEdit = True
                GridView1.Columns("descricao").OptionsColumn.AllowFocus = True
            End If
        End If
    End Sub
    Private Sub fraProduto_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraProduto.CustomButtonClick
        ' Both flags are reset before the dialog, so cancelling leaves confirma False and nothing
        ' is added.
        stModelo.confirma = False
        stModelo.somentelistagem = False
        frmModelos.ShowDialog()
        If stModelo.confirma Then
            wl_confirma = False
            wc_nomeform = Me.Name
            frmSelecionarCorTamanho.ShowDialog()
            If wl_confirma Then

                ' An empty code plus the chosen stPedidoCliente.codigoproduto makes the lookup go
                ' by internal id, so the stored "codigo" falls back to the barcode.
                Dim retorno_aux As Integer = consulta_modelo_produto("", stPedidoCliente.codigoproduto, Convert.ToInt32(spQtd.Value))

                Select Case retorno_aux
                    Case -1
                        mensagem("Atenção!", "Produto não cadastrado.")
                    Case -2
                        mensagem("Atenção!", "Erro ao acessar arquivo.")
                    Case Else
                        txtProduto.Text = ""
                        spQtd.Value = 1
                        chkCompletar.Checked = marca_box_produto()
                        txtProduto.Focus()
                End Select

            End If
        End If
    End Sub
    Private Sub txtProduto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtProduto.KeyPress
        ' Unless codes may contain letters, non-digit keys are swallowed.
        If Not wl_codigoaceitaletra Then
            e.Handled = so_numeros_dev(e, txtProduto, False)
        End If

        ' Enter adds the product, but a code that is blank after trimming is ignored.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Return) Then
            txtProduto.Text = Trim(txtProduto.Text)
            If txtProduto.Text <> "" Then
                incluir_produto_grid()
            End If
        End If
    End Sub
    Private Sub cmdIncluirProduto_Click(sender As Object, e As EventArgs) Handles cmdIncluirProduto.Click
        incluir_produto_grid()
    End Sub
    Function incluir_produto_grid() As Boolean
        ' The typed code may be completed per store settings and the checkbox. An empty result
        ' aborts without a message.
        txtProduto.Text = completar_codigo(stLoja.usar_codigo_proprio, chkCompletar.Checked, txtProduto.Text)

        If txtProduto.Text = "" Then
            txtProduto.Focus()
            Return False
        End If


        Dim retorno_aux As Integer = consulta_modelo_produto(txtProduto.Text, 0, Convert.ToInt32(spQtd.Value))

        ' On success the inputs reset, with quantity back to 1, ready for the next code.
        Select Case retorno_aux
            Case -3
                Return False
            Case -2
                mensagem("Atenção!", "Erro ao acessar arquivo.")
                Return False
            Case -1
                mensagem("Atenção!", "Produto não cadastrado.")
                txtProduto.Text = ""
                txtProduto.Focus()
                Return False
            Case Else
                txtProduto.Text = ""
                spQtd.Value = 1
                chkCompletar.Checked = marca_box_produto()
                txtProduto.Focus()
                Return True
        End Select

    End Function
    ''' <summary>
    ''' Returns 1 after appending one row to the list. Returns -2 when tb_Vazia reports the lookup
    ''' table or an exception occurs, and -1 when the table has no rows. Only the first matching row
    ''' is used.
    ''' </summary>
    Function consulta_modelo_produto(wc_codigoproduto As String, wn_codigo As Integer, wn_qtde As Integer) As Integer
        Dim tbconsultaPro As New DataTable
        Try

            tbconsultaPro = busca_produto(wn_codigo, wc_codigoproduto)


            If tb_Vazia(tbconsultaPro) Then
                Return -2
            End If

            If tbconsultaPro.Rows.Count = 0 Then
                Return -1
            End If

            DsVenda.pedidovenda.Rows.Add()

            With DsVenda.pedidovenda.Rows(DsVenda.pedidovenda.Rows.Count - 1)

                .Item("cod_produto") = tbconsultaPro.Rows(0).Item("cod_produto")
                ' A typed code such as "123" is stored as typed; a product picked through the
                ' dialogs stores its codbarras.
                .Item("codigo") = IIf(wc_codigoproduto = "", tbconsultaPro.Rows(0).Item("codbarras"), wc_codigoproduto)
                ' CRLF makes a two-line grid cell. troca_enter_por_espaco flattens it again before
                ' printing.
                .Item("descricao") = tbconsultaPro.Rows(0).Item("descricao_marca") & vbCrLf & tbconsultaPro.Rows(0).Item("descricao_modelo")
                .Item("cod_modelocor") = tbconsultaPro.Rows(0).Item("cod_modelocor")
                .Item("cortamanho") = tbconsultaPro.Rows(0).Item("cor_aux") & vbCrLf & tbconsultaPro.Rows(0).Item("descricao_tamanho")
                .Item("qtd") = spQtd.Value

                incluir_modelo_cor(tbconsultaPro.Rows(0).Item("cod_modelocor"))

            End With

            Return 1

        Catch ex As Exception
            Return -2
        End Try
    End Function
    ''' <summary>
    ''' Linear scan that skips values already present, so each model-color is sent once however many
    ''' sizes are added. Always returns True.
    ''' </summary>
    Function incluir_modelo_cor(wn_codmodelocor As Integer) As Boolean

        Dim wl_achei As Boolean = False
        Dim i As Integer

        For i = 0 To tbModeloCor.Rows.Count - 1
            With tbModeloCor.Rows(i)
                If .Item("cod_modelocor") = wn_codmodelocor Then
                    wl_achei = True
                    Exit For
                End If
            End With
        Next

        If Not wl_achei Then
            tbModeloCor.Rows.Add()
            tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("cod_modelocor") = wn_codmodelocor
            tbModeloCor.AcceptChanges()

        End If

        Return True

    End Function
    ''' <summary>
    ''' Returns False when the service call throws or returns a table with no columns. Old rows and
    ''' columns are cleared first, so a failed call leaves no stale dates behind.
    ''' </summary>
    Function carregar_dtrecebeult() As Boolean

        tbdtrecebeult.Rows.Clear()
        tbdtrecebeult.Columns.Clear()

        Dim wl_passou As Boolean = True
        Dim wl_naoerro As Boolean = True

        exibir_aguardando()

        ' Access type "D" calls WebServiceLocal directly; any other type builds a SOAP client
        ' pointed at wc_cnWeb.
        If wc_tipoacesso = "D" Then
            Try
                tbdtrecebeult = WebServiceLocal.carregar_data_ultimo_recebimento(wn_wregcliente, tbModeloCor)
            Catch ex As Exception
                wl_naoerro = False
            End Try
        Else
            Dim webservice As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                webservice = New webLordaNor.ServiceNVSoapClient()
                webservice.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tbdtrecebeult = webservice.carregar_data_ultimo_recebimento(wn_wregcliente, tbModeloCor)
            Catch ex As Exception
                wl_naoerro = False
            Finally
                ' The channel is aborted in Finally, so it is released whether or not the call
                ' succeeded.
                If webservice IsNot Nothing Then webservice.Abort()
            End Try
        End If

        fechar_aguardando()

        If wl_naoerro Then
            If tbdtrecebeult.Columns.Count = 0 Then
                wl_passou = False
            End If
        Else
            wl_passou = False
        End If

        If Not wl_passou Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Returns the date of the first row whose "codigo" matches. Returns DBNull when there is no
    ''' match or the date is null.
    ''' </summary>
    Function buscar_dtrecebeult(wn_codmodelocor As Integer) As Object

        Dim dt_ult As Object = DBNull.Value
        Dim i As Integer

        For i = 0 To tbdtrecebeult.Rows.Count - 1
            With tbdtrecebeult.Rows(i)
                If .Item("codigo") = wn_codmodelocor Then
                    If Not IsDBNull(.Item("dtrecebeult")) Then
                        dt_ult = .Item("dtrecebeult")
                    End If
                    Exit For
                End If
            End With
        Next

        Return dt_ult
    End Function
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        Dim i As Integer
        If DsVenda.pedidovenda.Rows.Count = 0 Then
            mensagem("Atenção!", "Informe os produtos para impressão.")
            Exit Sub
        End If

        ' Printing continues after a failure, but every row then carries a DBNull date.
        If Not carregar_dtrecebeult() Then
            mensagem("Atenção!", "Não foi possivel acessar o Servidor. A data da impressão utilizada será HOJE e não a DATA DO ÚLTIMO RECEBIMENTO.")
        End If

        ' Commits any pending grid edit, such as an edited description, before the rows are read.
        PedidovendaBindingSource.EndEdit()

        Dim tbimp As New DataTable
        tbimp.Columns.Add("cod_produto", GetType(Integer))
        tbimp.Columns.Add("qtde", GetType(Integer))
        tbimp.Columns.Add("dtrecebeult", GetType(DateTime))
        tbimp.Columns.Add("descricao", GetType(String))

        For i = 0 To DsVenda.pedidovenda.Rows.Count - 1

            With DsVenda.pedidovenda.Rows(i)
                tbimp.Rows.Add()
                ' Index i lines up because tbimp gains exactly one row per iteration.
                tbimp.Rows(i).Item("cod_produto") = .Item("cod_produto")
                tbimp.Rows(i).Item("qtde") = .Item("qtd")
                tbimp.Rows(i).Item("dtrecebeult") = buscar_dtrecebeult(.Item("cod_modelocor"))
                tbimp.Rows(i).Item("descricao") = troca_enter_por_espaco(.Item("descricao"))
            End With
        Next

        tbimp.AcceptChanges()

        ' Column names tell the routine which field holds the label count and which holds the
        ' product.
        Impressao.concetrador_rotinas_etiqueta(tbimp, "qtde", "cod_produto", stEtiqueta.padrao_outras, False, "", "")

    End Sub
    ''' <summary>
    ''' Trims the text, then replaces each CR and LF with a space. For example, "MARCA" CRLF
    ''' "MODELO" becomes "MARCA  MODELO" with two spaces.
    ''' </summary>
    Function troca_enter_por_espaco(wc_texto As String) As String
        Dim wc_str As String = ""
        Dim i As Integer
        Dim w_coltexto As String
        wc_texto = Trim(wc_texto)

        For i = 1 To Len(wc_texto)
            w_coltexto = Mid(wc_texto, i, 1)

            If Not Asc(w_coltexto) = 13 And Not Asc(w_coltexto) = 10 Then
                wc_str = wc_str & w_coltexto
            Else
                wc_str = wc_str & " "
            End If

        Next
        Return wc_str
    End Function
    Private Sub navExcluirLinha_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navExcluirLinha.LinkClicked

        ' Exits when the grid has no valid focused row; wn_linhadev gives the index of that row in
        ' the table.
        If Not linha_valida(GridView1) Then
            Exit Sub
        End If

        DsVenda.pedidovenda.Rows(wn_linhadev(GridView1)).Delete()
        ' AcceptChanges removes the deleted row, so the print loop's count and indexes see only
        ' live rows.
        DsVenda.pedidovenda.AcceptChanges()

    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing closes the form and releases its resources.
        Me.Dispose()
    End Sub
End Class
End Namespace
