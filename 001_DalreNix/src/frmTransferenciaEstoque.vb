' Shows one product model's stock by colour and store, with the net quantity moved by transfers,
' in a DevExpress grid that can be printed. On load, criar_estoque fetches a DataSet either from
' WebServiceLocal or from a SOAP client, depending on wc_tipoacesso. It builds one DataTable row
' per colour and store pair, then adds two integer columns per size: stock ("XWXZ" plus the size
' code) and net transfers ("COLT" plus the size code). The two helper functions append grid
' columns to the main view, and the last-added column is what the group summaries point at. When
' the "estoque_geral" flag is set, unbound columns add a per-size total and an overall TOTAL.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.BandedGrid

Namespace DalreNix
Public Class frmTransferenciaEstoque

    Public wc_coluna_down As String
    Public wc_coluna_up As String
    Public wc_cor_down As String
    Public wc_cor_up As String
    Public wn_linha_down As Integer
    Public wn_linha_up As Integer
    Public wn_qtdorigem As Integer
    Public wn_qtddestino As Integer
    Public wc_lojaorigem As String
    Public wc_lojadestino As String

    Private wl_trocamouse As Boolean

    Private Sub frmTransferenciaEstoque_Load(sender As Object, e As EventArgs) Handles Me.Load
        wl_trocamouse = False
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca
        exibir_aguardando()

        ' On failure the form is disposed before the waiting indicator is closed. On success,
        ' groups left expanded by criar_estoque end up collapsed.
        If criar_estoque() = False Then
            Me.Dispose()
            fechar_aguardando()
        Else
            Me.GridView1.CollapseAllGroups()
            fechar_aguardando()
        End If

    End Sub

    ''' <summary>
    ''' Returns False after showing the error through erro_comum, either when the service returns no
    ''' tables or when any exception occurs. Every missing named table, column or "parametros" row
    ''' ends in the Catch, so a False result always closes the form in the Load handler.
    ''' </summary>
    Function criar_estoque() As Boolean
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView
        Dim Column As DevExpress.XtraGrid.Columns.GridColumn
        Dim I As Int32, J As Int32

        Dim colunas_somar As String = ""
        Dim colunas_somar_tot As String = ""
        Dim wn_iqtd As Integer = 1
        Dim ds_retorno As New DataSet
        Dim dt_geral As New DataTable

        dt_geral.Columns.Add("cor_aux", GetType(String))
        dt_geral.Columns.Add("fantasia", GetType(String))
        dt_geral.Columns.Add("codigo", GetType(Integer))
        dt_geral.Columns.Add("cod_modelocor", GetType(Integer))

        Try

            ' Both branches pass the same two arguments; only the transport differs.
            If wc_tipoacesso = "D" Then
                ds_retorno = WebServiceLocal.consultar_estoque_transferencias(wn_wregcliente, stModelo.cod_modelo)
            Else
                Dim servidorweb_nv1 As New webLordaNor.ServiceNVSoapClient
                Try
                    servidorweb_nv1.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    ds_retorno = servidorweb_nv1.consultar_estoque_transferencias(wn_wregcliente, stModelo.cod_modelo)
                Finally
                    ' Runs whether the call succeeds or throws, so the channel is torn down after
                    ' every request instead of being closed gracefully.
                    servidorweb_nv1.Abort()
                End Try
            End If

            ' Only an empty DataSet is checked here. The tables read below by name ("parametros",
            ' "modelo_cor", "loja", "tamanhos_disponiveis", "estoque_por_modelocor_loja",
            ' "transferencias") are assumed present.
            If ds_retorno.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' With the flag set, the grid holds the full cross product. For example, 3 colours and
            ' 4 stores give 12 rows, and the else branch keeps only the rows whose store code
            ' equals stLoja.codigo.
            If ds_retorno.Tables("parametros").Rows(0)("estoque_geral") = True Then
                For I = 0 To ds_retorno.Tables("modelo_cor").Rows.Count - 1
                    For J = 0 To ds_retorno.Tables("loja").Rows.Count - 1
                        dt_geral.Rows.Add()
                        With dt_geral.Rows(dt_geral.Rows.Count - 1)
                            .Item("cor_aux") = ds_retorno.Tables("modelo_cor").Rows(I)("cor_aux")
                            .Item("fantasia") = ds_retorno.Tables("loja").Rows(J)("fantasia")
                            .Item("cod_modelocor") = ds_retorno.Tables("modelo_cor").Rows(I)("cod_modelocor")
                            .Item("codigo") = ds_retorno.Tables("loja").Rows(J)("codigo")
                        End With
                    Next
                Next
            Else
                For I = 0 To ds_retorno.Tables("modelo_cor").Rows.Count - 1
                    For J = 0 To ds_retorno.Tables("loja").Rows.Count - 1
                        If ds_retorno.Tables("loja").Rows(J)("codigo") = stLoja.codigo Then 'Filtra para a loja do usuário
                            dt_geral.Rows.Add()
                            With dt_geral.Rows(dt_geral.Rows.Count - 1)
                                .Item("cor_aux") = ds_retorno.Tables("modelo_cor").Rows(I)("cor_aux")
                                .Item("fantasia") = ds_retorno.Tables("loja").Rows(J)("fantasia")
                                .Item("cod_modelocor") = ds_retorno.Tables("modelo_cor").Rows(I)("cod_modelocor")
                                .Item("codigo") = ds_retorno.Tables("loja").Rows(J)("codigo")
                            End With
                        End If
                    Next
                Next
            End If

            ' Starts at 2 so that the first size flips to 1. Sizes then alternate AliceBlue,
            ' Ivory, AliceBlue and so on, and both columns of a size, plus its total column, share
            ' one colour.
            wn_iqtd = 2
            For I = 0 To ds_retorno.Tables("tamanhos_disponiveis").Rows.Count - 1
                If wn_iqtd = 2 Then
                    wn_iqtd = 1
                Else
                    wn_iqtd = 2
                End If
                With ds_retorno.Tables("tamanhos_disponiveis").Rows(I)
                    ' The DataTable column and the grid field name must match exactly, because
                    ' configura_coluna_grid builds the field name from the same prefix and code.
                    dt_geral.Columns.Add("XWXZ" & .Item("codigo"), GetType(System.Int32))
                    configura_coluna_grid(Column, "E" & .Item("descricao"), .Item("codigo"), wn_iqtd, "XWXZ")
                    Dim group_item As DevExpress.XtraGrid.GridGroupSummaryItem = New DevExpress.XtraGrid.GridGroupSummaryItem()
                    ' Refers to the column configura_coluna_grid has just appended, so each stock
                    ' column gets a per-group sum shown in its own footer.
                    group_item.FieldName = view.Columns(view.Columns.Count - 1).FieldName
                    group_item.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    group_item.DisplayFormat = "{0:n0}"
                    group_item.ShowInGroupColumnFooter = view.Columns(view.Columns.Count - 1)
                    GridView1.GroupSummary.Add(group_item)

                    dt_geral.Columns.Add("COLT" & .Item("codigo"), GetType(System.Int32))
                    configura_coluna_grid(Column, "T" & .Item("descricao"), .Item("codigo"), wn_iqtd, "COLT")

                    ' Builds the TOTAL expression from stock columns only; transfer columns are
                    ' left out. For sizes with codes 3 and 5 it reads "XWXZ3 + XWXZ5".
                    If colunas_somar = "" Then
                        colunas_somar = "XWXZ" & .Item("codigo")
                    Else
                        colunas_somar = colunas_somar & " + XWXZ" & .Item("codigo")
                    End If
                    ' Overwritten on every pass and used at once below, so size 3 gets "XWXZ3 +
                    ' COLT3": stock plus net transfers for that size.
                    colunas_somar_tot = "XWXZ" & .Item("codigo") & " + " & "COLT" & .Item("codigo")

                    If ds_retorno.Tables("parametros").Rows(0)("estoque_geral") = True Then
                        coluna_total_tamanho(colunas_somar_tot, .Item("descricao"), .Item("codigo"), wn_iqtd)
                    End If
                End With
            Next

            ' Matches stock rows to grid rows by store and colour, then writes to the column for
            ' the stock row's "codigo". If several stock rows hit the same cell, the last one
            ' wins, because this assigns rather than adds.
            For J = 0 To dt_geral.Rows.Count - 1
                With dt_geral.Rows(J)
                    For I = 0 To ds_retorno.Tables("estoque_por_modelocor_loja").Rows.Count - 1
                        With ds_retorno.Tables("estoque_por_modelocor_loja").Rows(I)
                            If .Item("cod_loja") = dt_geral.Rows(J)("codigo") And .Item("cod_modelocor") = dt_geral.Rows(J)("cod_modelocor") Then
                                dt_geral.Rows(J).Item("XWXZ" & .Item("codigo")) = .Item("qtde")
                            End If
                        End With
                    Next
                End With
            Next

            For J = 0 To dt_geral.Rows.Count - 1
                With dt_geral.Rows(J)
                    For I = 0 To ds_retorno.Tables("transferencias").Rows.Count - 1
                        With ds_retorno.Tables("transferencias").Rows(I)
                            ' A transfer adds its original quantity to the receiving store's row
                            ' and subtracts it from the sending store's row. Moving 4 units from
                            ' store 2 to store 7 gives +4 in store 7's COLT cell and -4 in store
                            ' 2's. When entry and exit stores are the same, both tests pass and
                            ' the net is 0.
                            If .Item("cod_lojaentrada") = dt_geral.Rows(J)("codigo") And .Item("cod_modelocor") = dt_geral.Rows(J)("cod_modelocor") Then
                                dt_geral.Rows(J).Item("COLT" & .Item("cod_tamanho")) = operacao_valores_com_nulo(dt_geral.Rows(J).Item("COLT" & .Item("cod_tamanho")), .Item("qtde_original"), "+")
                            End If
                            If .Item("cod_lojasaida") = dt_geral.Rows(J)("codigo") And .Item("cod_modelocor") = dt_geral.Rows(J)("cod_modelocor") Then
                                dt_geral.Rows(J).Item("COLT" & .Item("cod_tamanho")) = operacao_valores_com_nulo(dt_geral.Rows(J).Item("COLT" & .Item("cod_tamanho")), .Item("qtde_original"), "-")
                            End If

                        End With
                    Next
                End With
            Next

            ' Runs after both fills, so cells that no stock or transfer touched become 0. With the
            ' "#" format used on these columns, a 0 displays as an empty cell. It walks every
            ' column, text ones included.
            For I = 0 To dt_geral.Rows.Count - 1
                For J = 0 To dt_geral.Columns.Count - 1
                    If IsDBNull(dt_geral.Rows(I).Item(J)) Then
                        dt_geral.Rows(I).Item(J) = 0
                    End If
                Next
            Next

            If ds_retorno.Tables("parametros").Rows(0)("estoque_geral") = True Then
                ' Added last, after all size columns, so it appears at the far right. Its group
                ' summary uses the same last-column lookup as the size columns.
                Column = view.Columns.AddField("TOTAL")
                Column.Caption = "Total"
                Column.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                Column.DisplayFormat.FormatString = "#"
                Column.UnboundExpression = colunas_somar
                Column.OptionsColumn.AllowEdit = False
                Column.OptionsColumn.AllowFocus = False
                Column.OptionsFilter.AllowAutoFilter = False
                Column.OptionsFilter.AllowFilter = False
                Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                Column.VisibleIndex = view.Columns.Count - 1
                Me.GridView1.Columns.Add(Column)

                Dim group_item As DevExpress.XtraGrid.GridGroupSummaryItem = New DevExpress.XtraGrid.GridGroupSummaryItem()
                group_item.FieldName = "TOTAL"
                group_item.SummaryType = DevExpress.Data.SummaryItemType.Sum
                group_item.DisplayFormat = "{0:n0}"
                group_item.ShowInGroupColumnFooter = view.Columns(view.Columns.Count - 1)
                GridView1.GroupSummary.Add(group_item)
            End If

            Me.GridControl1.DataSource = dt_geral
            ' Keeps the group footers visible, since the per-column sums added above are displayed
            ' there.
            Me.GridView1.OptionsView.GroupFooterShowMode = GroupFooterShowMode.VisibleAlways

            Me.GridView1.ExpandAllGroups()

        Catch ex As Exception  'Catch de captura de exceção
            erro_comum(ex.Message)
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Treats DBNull as 0 on either side and subtracts for any sign other than "+". DBNull with 5
    ''' and "+" returns 5. The arithmetic uses late binding on Object, and the result is converted
    ''' to Integer.
    ''' </summary>
    Function operacao_valores_com_nulo(wn_val1 As Object, wn_val2 As Object, wc_sinal As String) As Integer

        If IsDBNull(wn_val1) Then
            wn_val1 = 0
        End If
        If IsDBNull(wn_val2) Then
            wn_val2 = 0
        End If

        If wc_sinal = "+" Then
            Return wn_val1 + wn_val2
        Else
            Return wn_val1 - wn_val2
        End If

    End Function
    ''' <summary>
    ''' Adds a bound, read-only, non-filterable column named prefix plus code, captioned with the
    ''' given text. The caller then reads it back as the view's last column. The Column parameter is
    ''' reassigned locally only.
    ''' </summary>
    Function configura_coluna_grid(Column As DevExpress.XtraGrid.Columns.GridColumn, wc_descricao As String, wc_codigo As String, wn_cor As Integer, wc_4letras As String) As Boolean
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView
        Column = view.Columns.AddField(wc_4letras & wc_codigo)
        Column.Caption = wc_descricao
        ' Values other than 1 or 2 leave the default background.
        Select Case wn_cor
            Case 1
                Column.AppearanceCell.BackColor = System.Drawing.Color.AliceBlue
            Case 2
                Column.AppearanceCell.BackColor = System.Drawing.Color.Ivory
        End Select
        Column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Column.DisplayFormat.FormatString = "#"
        Column.OptionsColumn.AllowEdit = False
        Column.OptionsColumn.AllowFocus = False
        Column.OptionsFilter.AllowAutoFilter = False
        Column.OptionsFilter.AllowFilter = False
        Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.VisibleIndex = view.Columns.Count - 1
        Return True
    End Function
    ''' <summary>
    ''' Adds an unbound integer column "TT" plus the code, whose value the grid computes from the
    ''' expression passed in, for example "XWXZ3 + COLT3". A bold font sets it apart from the stock
    ''' and transfer columns of the same size.
    ''' </summary>
    Function coluna_total_tamanho(wc_expressao As String, wc_descricao As String, wc_codigo As String, wn_cor As Integer) As Boolean
        Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl1.MainView
        Dim Column As DevExpress.XtraGrid.Columns.GridColumn
        Column = view.Columns.AddField("TT" & wc_codigo)
        Column.Caption = "TOT" & wc_descricao
        Select Case wn_cor
            Case 1
                Column.AppearanceCell.BackColor = System.Drawing.Color.AliceBlue
            Case 2
                Column.AppearanceCell.BackColor = System.Drawing.Color.Ivory
        End Select
        Column.UnboundType = DevExpress.Data.UnboundColumnType.Integer
        Column.AppearanceCell.Font = New Font("Tahoma", 11, FontStyle.Bold)
        ' A zero result shows as an empty cell, as with the other columns.
        Column.DisplayFormat.FormatString = "{0:#}"
        Column.UnboundExpression = wc_expressao
        Column.OptionsColumn.AllowEdit = False
        Column.OptionsColumn.AllowFocus = False
        Column.OptionsFilter.AllowAutoFilter = False
        Column.OptionsFilter.AllowFilter = False
        Column.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        ' Placed after the columns already added, so each size's total follows its stock and
        ' transfer pair.
        Column.VisibleIndex = view.Columns.Count - 1
        GridView1.Columns.Add(Column)
        Return True
    End Function
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ' The print title joins the two labels set on load: the brand first, then the model
        ' description.
        botao_imprimir(GridControl1, GridView1, "Estoque do modelo: " & Trim(LabelControl2.Text) & " " & Trim(LabelControl1.Text), True)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Closes the form by disposing it directly, the same way the Load handler does on failure.
        Me.Dispose()
    End Sub
End Class
End Namespace
