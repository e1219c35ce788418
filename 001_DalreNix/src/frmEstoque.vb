' Shows the stock of the selected model as a grid. On load it fills the model and brand labels and
' calls criar_estoque, which fetches a stock DataSet from either a local or a remote service. It
' reshapes that data into one row per model-color and store, with one integer column per available
' size, and binds the result to the grid. If criar_estoque returns False, the load handler shows
' an error and disposes the form. The store's stLoja.usarteclado flag decides the group expansion,
' the exit caption and whether F6 closes the form. The nav bar links open the photo and price
' dialogs, print the grid, or close the form.
Imports System.Data
Imports DevExpress.XtraGrid

Namespace DalreNix
Public Class frmEstoque
    ''' <summary>
    ''' This flag is OR'd into the window class style so the title-bar close box is disabled,
    ''' leaving navSair and F6 as the user's ways to close the form.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim Params As CreateParams = MyBase.CreateParams
            ' The flag is OR'd into the existing bits rather than assigned, so the base class
            ' style is kept.
            Params.ClassStyle = Params.ClassStyle Or CP_NOCLOSE_BUTTON
            Return Params
        End Get
    End Property

    Private Sub frmEstoque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '-----
        'carrega o nome do modelo selecionado como referencia
        LabelControl1.Text = stModelo.descr_modelo
        LabelControl2.Text = stModelo.descr_marca
        '-----
        'cria estoque
        Dim ok As Boolean = True
        ' The waiting indicator is closed before ok is tested, so it never stays on screen after a
        ' failure. criar_estoque catches its own exceptions and reports them as False.
        Rotinas.exibir_aguardando()
        ok = criar_estoque()
        Rotinas.fechar_aguardando()
        If ok = False Then
            Rotinas.erro_comum("Não foi possível consultar estoque.")
            ' Exit Sub follows Dispose so the keyboard setup below never runs on a disposed form.
            Me.Dispose()
            Exit Sub
        End If
        '-----
        If stLoja.usarteclado = 0 Then
            ' A value of 0 collapses the groups that criar_estoque expanded. Any other value takes
            ' the Else branch, but KeyDown reacts only to 1.
            GridView1.CollapseAllGroups()
            Me.KeyPreview = False
            navSair.Caption = "Sair"
        Else
            GridView1.ExpandAllGroups()
            Me.KeyPreview = True
            navSair.Caption = "Sair (F6)"
        End If
    End Sub

    Private Sub frmEstoque_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' This handler only receives keys while KeyPreview is True, which the load handler sets in
        ' keyboard mode.
        If stLoja.usarteclado = 1 Then
            Select Case e.KeyCode
                Case Keys.F6
                    Me.Dispose()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the service call succeeded and the DataSet has tables. Any exception
    ''' while reshaping the data also yields False. The result has the fixed key columns plus one
    ''' COL&lt;codigo&gt; column per size.
    ''' </summary>
    Function criar_estoque() As Boolean
        '------
        Dim dsEstoque As New DataSet
        Dim tabela As New DataTable
        Dim oView As DevExpress.XtraGrid.Views.Base.ColumnView
        Dim nome_col As String = ""
        Dim y, x As Integer
        Dim coluna As DevExpress.XtraGrid.Columns.GridColumn
        '------
        oView = GridControl1.MainView
        '------
        'estrutuar o datatable que vai receber os dados
        tabela.Columns.Add("cor_aux", GetType(System.String))
        ' These four key columns are added first, so the size columns appended later always sit
        ' after them.
        tabela.Columns.Add("fantasia", GetType(System.String))
        tabela.Columns.Add("codigo", GetType(System.Int32))
        tabela.Columns.Add("cod_modelocor", GetType(System.Int32))
        '-------
        Try
            '-----
            Dim ok_servidor As Boolean = True
            ' Access type "D" calls WebServiceLocal directly. Any other value uses the SOAP client
            ' pointed at wc_cnWeb.
            If wc_tipoacesso = "D" Then
                Try
                    dsEstoque = WebServiceLocal.consultar_estoque(VariaveisPublicas.wn_wregcliente, stModelo.cod_modelo)
                Catch ex As Exception
                    ok_servidor = False
                End Try
            Else
                '-----
                Try
                    Dim s As New webLordaNor.ServiceNVSoapClient
                    Try
                        ' The endpoint address is replaced before the call, so the client talks to
                        ' wc_cnWeb instead of its configured address.
                        s.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dsEstoque = s.consultar_estoque(VariaveisPublicas.wn_wregcliente, stModelo.cod_modelo)
                    Finally
                        ' Abort in Finally releases the client whether the call succeeds or
                        ' throws. An exception still reaches the outer Catch and sets ok_servidor
                        ' to False.
                        s.Abort()
                    End Try
                Catch ex As Exception
                    ok_servidor = False
                End Try
                '-----
            End If
            If ok_servidor = False Then
                Return False
            End If
            '-----
            'define os dados que serão mostrados na tabela a ser criada
            'se for estoque geral então todas as lojas serão mostradas
            If dsEstoque.Tables("parametros").Rows(0).Item("estoque_geral") = True Then
                For x = 0 To dsEstoque.Tables("modelo_cor").Rows.Count - 1
                    For y = 0 To dsEstoque.Tables("loja").Rows.Count - 1
                        tabela.Rows.Add()
                        With tabela.Rows(tabela.Rows.Count - 1)
                            .Item("cor_aux") = dsEstoque.Tables("modelo_cor").Rows(x).Item("cor_aux")
                            .Item("fantasia") = dsEstoque.Tables("loja").Rows(y).Item("fantasia")
                            .Item("cod_modelocor") = dsEstoque.Tables("modelo_cor").Rows(x).Item("cod_modelocor")
                            .Item("codigo") = dsEstoque.Tables("loja").Rows(y).Item("codigo")
                        End With
                    Next
                Next
            Else
                'se a loja for individual, apenas a loja logada será mostrada
                'a primeira que não for estoque geral, é mostrada apenas a loja atual
                For x = 0 To dsEstoque.Tables("modelo_cor").Rows.Count - 1
                    For y = 0 To dsEstoque.Tables("loja").Rows.Count - 1
                        ' Only the logged store is kept, so 3 colors give 3 rows. If no store code
                        ' matches stLoja.codigo, the table stays empty.
                        If dsEstoque.Tables("loja").Rows(y)("codigo") = stLoja.codigo Then
                            tabela.Rows.Add()
                            With tabela.Rows(tabela.Rows.Count - 1)
                                .Item("cor_aux") = dsEstoque.Tables("modelo_cor").Rows(x).Item("cor_aux")
                                .Item("fantasia") = dsEstoque.Tables("loja").Rows(y).Item("fantasia")
                                .Item("cod_modelocor") = dsEstoque.Tables("modelo_cor").Rows(x).Item("cod_modelocor")
                                .Item("codigo") = dsEstoque.Tables("loja").Rows(y).Item("codigo")
                            End With
                        End If
                    Next
                Next
            End If
            '-----
            'se a consulta ao estoque não retornar nenhum dado é por que essa consulta é personalizada e necessita de um tipo de acesso especial
            'no local da consulta revendas, se não for revenda ou o PDV não tem acesso à esta consulta
            If dsEstoque.Tables.Count <> 0 Then
                '---------
                'grid muda o cabeçalho em função da consulta
                'com isso o grid é atualizado em função do retorno obtido pela consulta ao estoque
                '------
                'cria as colunas que repretem os tamanhos utilizados
                For y = 0 To dsEstoque.Tables("tamanhos_disponiveis").Rows.Count - 1
                    ' Each size adds a data column and a grid column with the same field name, so
                    ' binding links them. For example, size codigo 5 becomes COL5.
                    Dim col As DataRow = dsEstoque.Tables("tamanhos_disponiveis").Rows(y)
                    tabela.Columns.Add("COL" & col.Item("codigo"), Type.GetType("System.Int32"))
                    coluna = oView.Columns.AddField("COL" & col.Item("codigo"))
                    coluna.Caption = col.Item("descricao")
                    coluna.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    coluna.DisplayFormat.FormatString = "#"
                    coluna.OptionsColumn.AllowEdit = False
                    coluna.OptionsColumn.AllowFocus = False
                    coluna.OptionsFilter.AllowAutoFilter = False
                    coluna.OptionsFilter.AllowFilter = False
                    coluna.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    coluna.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    ' Setting VisibleIndex to the last position places each new size column to the
                    ' right of the columns already there.
                    coluna.VisibleIndex = oView.Columns.Count - 1
                    coluna.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    'cria o registro da coluna para poder somar todos os valores disponíveis
                    If nome_col = "" Then
                        ' The sum expression is built as sizes are added. Sizes 1, 2 and 3 give
                        ' "COL1 + COL2 + COL3", which later becomes the TOTAL column's unbound
                        ' expression.
                        nome_col = "COL" & col.Item("codigo")
                    Else
                        nome_col = nome_col & " + COL" & col.Item("codigo")
                    End If
                    '------
                    'configura o summary da coluna que foi criada
                    If dsEstoque.Tables("parametros").Rows(0).Item("estoque_geral") = True Then
                        Dim s As New DevExpress.XtraGrid.GridGroupSummaryItem
                        ' The last column in the view is the size column just added, so the
                        ' summary attaches to it.
                        s.FieldName = oView.Columns(oView.Columns.Count - 1).FieldName
                        s.SummaryType = DevExpress.Data.SummaryItemType.Sum
                        s.DisplayFormat = "{0:n0}"
                        s.ShowInGroupColumnFooter = oView.Columns(oView.Columns.Count - 1)
                        GridView1.GroupSummary.Add(s)
                    End If
                Next
                '------
                'cria as linhas com os totais de cada tamanho 
                For y = 0 To tabela.Rows.Count - 1
                    Dim linha_tamanho As DataRow = tabela.Rows(y)
                    ' Each stock row is matched to a grid row by store and model-color, and its
                    ' qtde is written into the COL column of its size. A size code missing from
                    ' tamanhos_disponiveis has no column, so the assignment throws and the
                    ' function returns False.
                    For x = 0 To dsEstoque.Tables("estoque_por_modelocor_loja").Rows.Count - 1    'datatable vindo do servidor
                        Dim linha_estoque As DataRow = dsEstoque.Tables("estoque_por_modelocor_loja").Rows(x)
                        If linha_estoque.Item("cod_loja") = tabela.Rows(y).Item("codigo") And linha_estoque.Item("cod_modelocor") = tabela.Rows(y).Item("cod_modelocor") Then
                            tabela.Rows(y).Item("COL" & linha_estoque.Item("codigo")) = linha_estoque.Item("qtde")
                        End If
                    Next
                Next
                '------
                'coloca 0 nos campos que não tem dados
                For y = 0 To tabela.Rows.Count - 1
                    For x = 0 To tabela.Columns.Count - 1
                        If IsDBNull(tabela.Rows(y).Item(x)) Then
                            tabela.Rows(y).Item(x) = 0
                        End If
                    Next
                Next
                '------
                'cria a coluna que vai somar todos os tamanhos na grade
                If dsEstoque.Tables("parametros").Rows(0).Item("estoque_geral") = True Then
                    Dim col As DevExpress.XtraGrid.Columns.GridColumn
                    col = oView.Columns.AddField("TOTAL")
                    col.Caption = "Total"
                    col.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                    col.UnboundExpression = nome_col
                    col.OptionsColumn.AllowEdit = False
                    col.OptionsColumn.AllowFocus = False
                    col.OptionsFilter.AllowAutoFilter = False
                    col.OptionsFilter.AllowFilter = False
                    col.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    col.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    col.VisibleIndex = oView.Columns.Count - 1
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    ' Columns.Add runs after AddField has already created and configured the
                    ' column.
                    GridView1.Columns.Add(col)
                    '-----
                    'configura o summary da coluna que foi criada
                    Dim coluna_totals As New DevExpress.XtraGrid.GridGroupSummaryItem
                    coluna_totals.FieldName = "TOTAL"
                    coluna_totals.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    coluna_totals.DisplayFormat = "{0:n0}"
                    ' The footer summary is placed under TOTAL, which is now the last column in
                    ' the view.
                    coluna_totals.ShowInGroupColumnFooter = oView.Columns(oView.Columns.Count - 1)
                    GridView1.GroupSummary.Add(coluna_totals)
                    '-----
                End If
                '------
                'joga os valores na grid
                GridControl1.DataSource = tabela
                '------
                'expande os grupos
                GridView1.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
                GridView1.ExpandAllGroups()
                '------
                GridView1.RowHeight = -1
                '------
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        '------
    End Function
    Private Sub navFotos_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navFotos.LinkClicked
        ' Disposing the default instance first makes the next access create a fresh form before it
        ' is shown.
        frmDigitalFotosFTP.Dispose()
        frmDigitalFotosFTP.ShowDialog()
    End Sub

    Private Sub navConsultarPreco_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navConsultarPreco.LinkClicked
        frmConsultaPreco.ShowDialog()
    End Sub
    Private Sub navImprimirA4_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navImprimirA4.LinkClicked
        ' Prints the grid, titled with the model name trimmed of surrounding spaces.
        ImpressaoDev.botao_imprimir(GridControl1, GridView1, "Estoque do modelo: " & Trim(LabelControl1.Text), False)
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Dispose closes the form; the load failure path and the F6 key close it the same way.
        Me.Dispose()
    End Sub
End Class
End Namespace
