' A search form for models: on load it fills the marca, grupo, genero, categoria and subcategoria
' tables once and binds them, then each search clears and refills tbModelo, which the grid shows
' through ModeloBindingSource. Searches run by description text, by the marca chosen in the
' lookup, by product barcode, own code or EAN, by model code, or list all active models; all of
' them go through filtrar_modelo. Picking a row copies its fields into the shared stModelo.
' Selecting also sets stModelo.confirma and closes the form, while the other links open further
' dialogs that read stModelo.
Namespace DalreNix
Public Class frmModelos
    ''' <summary>
    ''' These tables belong to the form. The five lookup tables are replaced by
    ''' carregar_tabelas_locais. tbModelo is never replaced, only cleared and refilled, so the
    ''' binding set once at load keeps showing the latest search.
    ''' </summary>
    Dim tbCategoria As New DataTable
    Dim tbSubCategoria As New DataTable
    Dim tbGenero As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbMarca As New DataTable
    Dim tbModelo As New DataTable
    Private Sub frmModelos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid layout is keyed by the form's Name, the same key that cmdSalvarLayout and
        ' cmdExcluirLayout use.
        carregar_layout_grid(GridView1, Me.Name)
        TextEdit1.Text = ""
        TextEdit3.Text = ""
        ' Option value 1 selects the barcode branch in SimpleButton8_Click and TextEdit3_KeyPress.
        optCodigo.EditValue = 1
        ' When usar_codigo_proprio is not "S", the option group stays locked at 1, so code
        ' searches only look at codbarras.
        If stLoja.usar_codigo_proprio = "S" Then
            optCodigo.Enabled = True
        Else
            optCodigo.Enabled = False
        End If
        ' Row 0 exists here because carregar_tabelas_locais returns True only when tbMarca is
        ' non-empty. On failure the form disposes itself and returns before the keyboard and
        ' visibility setup.
        If carregar_tabelas_locais() = True Then
            LookUpEdit1.EditValue = tbMarca.Rows(0).Item("codigo")
        Else
            Dispose()
            Exit Sub
        End If
        ' KeyPreview lets frmModelos_KeyDown see F2–F6 before the focused control does, and the
        ' captions show those keys to the user.
        If stLoja.usarteclado = 1 Then
            KeyPreview = True
            fraModelo.Text = "(F2) - Referência/Modelo"
            fraMarca.Text = "(F3) - Marca"
            navSelecionar.Caption = "Selecionar Modelo (F5)"
            navSair.Caption = "Sair (F6)"
        Else
            KeyPreview = False
            fraModelo.Text = "Referência/Modelo"
            fraMarca.Text = "Marca"
            navSelecionar.Caption = "Selecionar Modelo"
            navSair.Caption = "Sair"
        End If
        ' In listing-only mode every link that copies a row into stModelo is hidden, leaving only
        ' Sair.
        If stModelo.somentelistagem = True Then
            navSelecionar.Visible = False
            navFaltas.Visible = False
            navCodigos.Visible = False
            navConsultaPreco.Visible = False
        Else
            navSelecionar.Visible = True
            navFaltas.Visible = True
            navCodigos.Visible = True
            navConsultaPreco.Visible = True
        End If
    End Sub

    Private Sub frmModelos_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' This repeats the usarteclado check made at load, so the keys do nothing when the
        ' shortcuts are not shown, even if KeyPreview were on.
        If stLoja.usarteclado = 1 Then
            Select Case e.KeyCode
                Case Keys.F2
                    TextEdit1.Focus()
                Case Keys.F3
                    LookUpEdit1.Focus()
                Case Keys.F4
                    GridControl1.Focus()
                Case Keys.F5
                    ' F5 closes the form only when a valid row was copied into stModelo. Otherwise
                    ' the form stays open.
                    If selecionar_modelo() = True Then
                        Me.Dispose()
                    End If
                Case Keys.F6
                    Me.Dispose()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Returns False when any lookup table comes back empty or any call throws, and the Load
    ''' handler then disposes the form.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean
        tbCategoria.Rows.Clear()
        tbSubCategoria.Rows.Clear()
        tbGenero.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbMarca.Rows.Clear()
        tbModelo.Rows.Clear()
        Try
            exibir_aguardando()

            ' Each call replaces the table instance that was just cleared, so the Clear calls
            ' above only matter for tbModelo.
            tbCategoria = carrega_cadastro_padrao("categoria", "descricao", "")
            tbSubCategoria = carrega_cadastro_padrao("subcategoria", "descricao", "")
            tbGenero = carrega_cadastro_padrao("genero", "descricao", "")
            tbGrupo = carrega_cadastro_padrao("grupo", "descricao", "")
            tbMarca = carrega_cadastro_padrao("marca", "descricao", "")

            fechar_aguardando()
            ' Or, not OrElse, is used, so all five tables are tested. tbModelo is not tested
            ' because it is always empty at this point.
            If tb_Vazia(tbCategoria) Or tb_Vazia(tbSubCategoria) Or tb_Vazia(tbGenero) Or tb_Vazia(tbGrupo) Or tb_Vazia(tbMarca) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If
            ' The bindings are set only after the checks pass. On any failure the form is disposed
            ' and they are never used.
            MarcaBindingSource.DataSource = tbMarca
            GrupoBindingSource.DataSource = tbGrupo
            GeneroBindingSource.DataSource = tbGenero
            CategoriaBindingSource.DataSource = tbCategoria
            SubcategoriaBindingSource.DataSource = tbSubCategoria
            ModeloBindingSource.DataSource = tbModelo
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Dim wc_varstring As String
        wc_varstring = Trim(TextEdit1.Text)
        ' Blank or whitespace-only text starts no search, so the grid keeps its previous results.
        If wc_varstring = "" Then
            Exit Sub
        End If
        filtrar_modelo(1, wc_varstring, 0)
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim wc_varstring As String
            wc_varstring = Trim(TextEdit1.Text)
            If wc_varstring = "" Then
                Exit Sub
            End If
            filtrar_modelo(1, wc_varstring, 0)
        End If
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' The selected marca code is passed as the integer argument for filter 2. The text box is
        ' ignored.
        filtrar_modelo(2, "", LookUpEdit1.EditValue)
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Dim wc_varstring As String
        Dim wn_varint As Integer
        wc_varstring = Trim(TextEdit3.Text)
        If wc_varstring = "" Then
            Exit Sub
        End If
        ' Each option value maps to a filtrar_modelo mode: 1 → 3 (codbarras), 2 → 4 (codproprio),
        ' 3 → 6 (codEAN), 4 → 7 (model code).
        Select Case optCodigo.EditValue
            Case 1
                ' Val reads only the leading digits, so "12a3" becomes 12 before strzeron pads it
                ' to width 13. The normalized text is written back into the box before the search.
                wc_varstring = strzeron(Val(wc_varstring), 13)
                TextEdit3.Text = wc_varstring
                filtrar_modelo(3, wc_varstring, 0)
            Case 2
                filtrar_modelo(4, wc_varstring, 0)
            Case 3
                filtrar_modelo(6, wc_varstring, 0)
            Case 4
                If wc_varstring = "" Then
                    Exit Sub
                End If
                TextEdit3.Text = wc_varstring
                ' Text that is not a whole number within Integer range ends the search here,
                ' before the Try in filtrar_modelo.
                If Not Integer.TryParse(TextEdit3.Text, wn_varint) Then
                    Exit Sub
                End If
                filtrar_modelo(7, "", wn_varint)
        End Select
    End Sub
    ''' <summary>
    ''' Each option mode filters keystrokes through so_numeros_dev, except mode 2 when
    ''' wl_codigoaceitaletra allows letters. Enter then runs the same search as SimpleButton8_Click
    ''' for that mode.
    ''' </summary>
    Private Sub TextEdit3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit3.KeyPress
        Dim wc_varstring As String
        Dim wn_varint As Integer
        Select Case optCodigo.EditValue
            Case 1
                e.Handled = so_numeros_dev(e, TextEdit3, False)
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    wc_varstring = Trim(TextEdit3.Text)
                    If wc_varstring = "" Then
                        Exit Sub
                    End If
                    wc_varstring = strzeron(Val(wc_varstring), 13)
                    TextEdit3.Text = wc_varstring
                    filtrar_modelo(3, wc_varstring, 0)
                End If
            Case 2
                If wl_codigoaceitaletra = False Then
                    e.Handled = so_numeros_dev(e, TextEdit3, False)
                End If
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    wc_varstring = Trim(TextEdit3.Text)
                    If wc_varstring = "" Then
                        Exit Sub
                    End If
                    filtrar_modelo(4, wc_varstring, 0)
                End If
            Case 3
                e.Handled = so_numeros_dev(e, TextEdit3, False)
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    wc_varstring = Trim(TextEdit3.Text)
                    If wc_varstring = "" Then
                        Exit Sub
                    End If
                    TextEdit3.Text = wc_varstring
                    filtrar_modelo(6, wc_varstring, 0)
                End If
            Case 4
                e.Handled = so_numeros_dev(e, TextEdit3, False)
                If e.KeyChar = Convert.ToChar(Keys.Return) Then
                    wc_varstring = Trim(TextEdit3.Text)
                    If wc_varstring = "" Then
                        Exit Sub
                    End If
                    TextEdit3.Text = wc_varstring
                    ' Text that is not a whole number within Integer range ends the search here,
                    ' as in SimpleButton8_Click.
                    If Not Integer.TryParse(TextEdit3.Text, wn_varint) Then
                        Exit Sub
                    End If

                    filtrar_modelo(7, "", wn_varint)
                End If
        End Select
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' Filter 5 lists every active model and needs no input.
        filtrar_modelo(5, "", 0)
    End Sub
    ''' <summary>
    ''' Returns True only when the query returns at least one row. tbModelo is cleared first, so the
    ''' previous results disappear even when the search fails or finds nothing.
    ''' </summary>
    Function filtrar_modelo(wn_tipofiltro As Integer, wc_varstring As String, wn_varint As Integer) As Boolean
        tbModelo.Rows.Clear()
        Try
            exibir_aguardando()
            Dim dbCommand As New SqlClient.SqlCommand
            dbCommand.Connection = cnLoja
            Select Case wn_tipofiltro
                Case 1
                    ' The text is sent as a parameter and wrapped in % for a substring match, so a
                    ' % or _ typed by the user still acts as a LIKE wildcard.
                    dbCommand.CommandText = "select * from modelo where descricao LIKE '%' + @pDescricao + '%' and ativo=1 order by descricao"
                    dbCommand.Parameters.Add("pDescricao", SqlDbType.VarChar)
                    dbCommand.Parameters("pDescricao").Value = wc_varstring
                Case 2
                    dbCommand.CommandText = "select * from modelo where cod_marca=@pcodigo and ativo=1 order by descricao"
                    dbCommand.Parameters.Add("pcodigo", SqlDbType.Int)
                    dbCommand.Parameters("pcodigo").Value = wn_varint
                Case 3
                    ' Filters 3, 4 and 6 reach the model through modelo_cor and produto and do not
                    ' check ativo. The inner joins give one modelo row per matching produto row.
                    dbCommand.CommandText = "select modelo.* from modelo inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo inner join produto on produto.cod_modelocor=modelo_cor.codigo where produto.codbarras=@pDescricao order by modelo.descricao"
                    dbCommand.Parameters.Add("pDescricao", SqlDbType.VarChar)
                    dbCommand.Parameters("pDescricao").Value = wc_varstring
                Case 4
                    dbCommand.CommandText = "select modelo.* from modelo inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo inner join produto on produto.cod_modelocor=modelo_cor.codigo where produto.codproprio=@pDescricao order by modelo.descricao"
                    dbCommand.Parameters.Add("pDescricao", SqlDbType.VarChar)
                    dbCommand.Parameters("pDescricao").Value = wc_varstring

                Case 5
                    dbCommand.CommandText = "select * from modelo where ativo=1 order by descricao"

                Case 6
                    dbCommand.CommandText = "select modelo.* from modelo inner join modelo_cor on modelo_cor.cod_modelo=modelo.codigo inner join produto on produto.cod_modelocor=modelo_cor.codigo where produto.codEAN=@pDescricao order by modelo.descricao"
                    dbCommand.Parameters.Add("pDescricao", SqlDbType.VarChar)
                    dbCommand.Parameters("pDescricao").Value = wc_varstring
                Case 7
                    ' Filter 7 matches the code exactly and, unlike filters 1, 2 and 5, also
                    ' returns inactive models.
                    dbCommand.CommandText = "select * from modelo where codigo=@pcodigo"
                    dbCommand.Parameters.Add("pcodigo", SqlDbType.Int)
                    dbCommand.Parameters("pcodigo").Value = wn_varint
            End Select

            Dim dbAdapter1 As New SqlClient.SqlDataAdapter(dbCommand)

            ' Fill opens cnLoja if it is closed and returns it to its earlier state. It appends to
            ' tbModelo, which is why the table is cleared at the top.
            dbAdapter1.Fill(tbModelo)


            fechar_aguardando()
            ' A search with no matches shows the same message as a failed table load and returns
            ' False.
            If tb_Vazia(tbModelo) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If selecionar_modelo() = True Then
            Me.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Returns False without touching stModelo when linha_valida rejects the grid's current row.
    ''' The index from wn_linhadev is used directly as a row position in tbModelo.
    ''' </summary>
    Function selecionar_modelo() As Boolean
        If linha_valida(GridView1) = False Then
            Return False
        End If
        Dim row As DataRow = tbModelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = row("codigo")
        stModelo.descr_modelo = row("descricao")
        ' The marca description is looked up in the cached tbMarca by the row's cod_marca, not
        ' queried again.
        stModelo.descr_marca = find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        stModelo.gradevitrine = row("grade_vitrine")
        ' Only this path sets gradevitrine and confirma. navSair and F6 close the form without
        ' changing stModelo.confirma.
        stModelo.confirma = True
        row = Nothing

        Return True
    End Function
    ''' <summary>
    ''' This copies the same three fields as selecionar_modelo, but not gradevitrine or confirma. It
    ''' opens the stock sheet modally and leaves this form open.
    ''' </summary>
    Private Sub navFaltas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFaltas.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim row As DataRow = tbModelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = row("codigo")
        stModelo.descr_modelo = row("descricao")
        stModelo.descr_marca = find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        frmPlanilhaEstoque.ShowDialog()
        row = Nothing
    End Sub

    ''' <summary>
    ''' This fills stModelo the same way and opens the product-codes dialog modally. This form stays
    ''' open afterwards.
    ''' </summary>
    Private Sub navCodigos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCodigos.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim row As DataRow = tbModelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = row("codigo")
        stModelo.descr_modelo = row("descricao")
        stModelo.descr_marca = find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        frmProdutosModelo.ShowDialog()
        row = Nothing
    End Sub
    ''' <summary>
    ''' This fills stModelo the same way and opens the price lookup modally. This form stays open
    ''' afterwards.
    ''' </summary>
    Private Sub navConsultaPreco_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConsultaPreco.LinkClicked

        If linha_valida(GridView1) = False Then
            Exit Sub
        End If
        Dim row As DataRow = tbModelo.Rows(wn_linhadev(GridView1))
        stModelo.cod_modelo = row("codigo")
        stModelo.descr_modelo = row("descricao")
        stModelo.descr_marca = find_dataset(tbMarca, "codigo", "descricao", row("cod_marca"))
        frmConsultaPreco.ShowDialog()
        row = Nothing
    End Sub
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closing here leaves stModelo exactly as it was.
        Me.Dispose()
    End Sub

    Private Sub cmdSalvarLayout_Click(sender As Object, e As EventArgs) Handles cmdSalvarLayout.Click
        ' The layout is stored under the form's Name, and frmModelos_Load reads it back under that
        ' key.
        salvar_layout_grid(GridView1, Me.Name)
    End Sub

    Private Sub cmdExcluirLayout_Click(sender As Object, e As EventArgs) Handles cmdExcluirLayout.Click
        ' This deletes the layout stored under the form's Name. The grid's current layout is left
        ' unchanged until the form is loaded again.
        excluir_layout_grid(Me.Name)
    End Sub
End Class
End Namespace
