' Lets the user set how many labels to print for each product (color and size) of the model in
' stModelo, optionally filled from remote stock, and sends the chosen quantities to label
' printing. On load, carrega_tabelas_locais fills tbProdutos from cnLoja and binds it to the grid.
' Before each web-service call, carrega_modelos_cor rebuilds tbModeloCor, the distinct color list
' the service receives. wc_tipoacesso "D" routes calls through WebServiceLocal; any other value
' uses a SOAP client aimed at wc_cnWeb. Printing pairs each nonzero quantity with the last-receipt
' date found for its color.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmProdutosQuantidades

    ''' <summary>
    ''' Shared by every handler: one row per product, with qtde starting at zero and edited through
    ''' the grid's binding source.
    ''' </summary>
    Dim tbProdutos As New DataTable
    ''' <summary>
    ''' Replaced by the service result; buscar_dtrecebeult reads its codigo and dtrecebeult columns.
    ''' </summary>
    Dim tbdtrecebeult As New DataTable
    ''' <summary>
    ''' Holds only a cod_modelocor column, added on a successful load; carrega_modelos_cor needs
    ''' that column to exist.
    ''' </summary>
    Dim tbModeloCor As New DataTable("modelo_cor")

    Private Sub frmProdutosQuantidades_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblModelo.Text = stModelo.descr_modelo
        tbModeloCor.Columns.Clear()

        If carrega_tabelas_locais() = False Then
            ' No products, or a failed query, closes the form at once.
            Me.Dispose()

        Else
            ' The column is added only after loading succeeds, and the Clear above keeps it from
            ' being added twice.
            tbModeloCor.Columns.Add("cod_modelocor", GetType(System.Int32))
        End If


    End Sub

    ''' <summary>
    ''' Returns True only when the query returns at least one row; on an empty result or an
    ''' exception it shows an error and returns False.
    ''' </summary>
    Public Function carrega_tabelas_locais() As Boolean

        tbProdutos.Rows.Clear()

        Dim ssql As String
        Dim cm = New SqlCommand
        cm.Connection = cnLoja
        ssql = ""
        ssql = ssql & "select "
        ' A zero int column gives every row an editable quantity that starts at zero.
        ssql = ssql & "cast(0 as int) as qtde,"
        ssql = ssql & "produto.codigo as cod_produto,"
        ssql = ssql & "produto.codbarras,"
        ssql = ssql & "produto.cod_modelocor,"
        ssql = ssql & "modelo_cor.cor_aux,"
        ssql = ssql & "tamanho.descricao as descricao_tamanho "
        ssql = ssql & "from "
        ssql = ssql & "produto "
        ssql = ssql & "inner join modelo_cor on produto.cod_modelocor=modelo_cor.codigo "
        ssql = ssql & "inner join tamanho on produto.cod_tamanho=tamanho.codigo "
        ssql = ssql & "where "
        ssql = ssql & "modelo_cor.cod_modelo=@pcod_modelo "
        ssql = ssql & "order by "
        ' Orders rows by color, then by the size's own order column, so each color's sizes appear
        ' in sequence.
        ssql = ssql & "modelo_cor.cor_aux,"
        ssql = ssql & "tamanho.ordem"

        cm.CommandText = ssql

        cm.Parameters.Add("pcod_modelo", SqlDbType.Int)
        cm.Parameters("pcod_modelo").Value = stModelo.cod_modelo

        Try
            exibir_aguardando()
            Dim da = New SqlDataAdapter(cm)
            da.Fill(tbProdutos)
            fechar_aguardando()

            If tb_Vazia(tbProdutos) = True Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            Else
                EtiquetasmodeloBindingSource.DataSource = tbProdutos
                Return True
            End If

        Catch ex As System.Exception
            ' The wait indicator is closed on the error path too, since the exception skips the
            ' earlier close.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    Private Sub navEtiquetas_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEtiquetas.LinkClicked

        ' The grid's qtde summary is the total entered; zero means nothing to print.
        If GridView1.Columns("qtde").SummaryItem.SummaryValue = 0 Then
            mensagem("Atenção!", "Informe a quantidade de etiquetas por tamanho.")
            Exit Sub
        End If

        ' Failure does not stop printing; buscar_dtrecebeult then finds no rows and every date
        ' passed on is DBNull.
        If carregar_dtrecebeult() = False Then
            mensagem("Atenção!", "Não foi possivel acessar o Servidor. A data da impressão utilizada será HOJE e não a DATA DO ÚLTIMO RECEBIMENTO.")
        End If

        Dim i As Integer
        Dim dt As New DataTable


        dt.Columns.Add("cod_produto", GetType(System.Int32))
        dt.Columns.Add("qtde", GetType(System.Int32))
        dt.Columns.Add("dtrecebeult", GetType(System.DateTime))

        For i = 0 To tbProdutos.Rows.Count - 1
            With tbProdutos.Rows(i)
                ' Rows with a null or zero quantity are skipped. For sizes P=2, M=0 and G null,
                ' only P goes to dt.
                If Not IsDBNull(.Item("qtde")) Then
                    If .Item("qtde") <> 0 Then
                        dt.Rows.Add()
                        dt.Rows(dt.Rows.Count - 1).Item("cod_produto") = .Item("cod_produto")
                        dt.Rows(dt.Rows.Count - 1).Item("qtde") = .Item("qtde")
                        dt.Rows(dt.Rows.Count - 1).Item("dtrecebeult") = buscar_dtrecebeult(.Item("cod_modelocor"))
                    End If
                End If
            End With

        Next


        dt.AcceptChanges()

        Impressao.concetrador_rotinas_etiqueta(dt, "qtde", "cod_produto", "P", False, "", "")

    End Sub

    ''' <summary>
    ''' Returns False when the service throws or returns a table without columns. tbdtrecebeult is
    ''' emptied first, so a failed call leaves no dates from an earlier click.
    ''' </summary>
    Public Function carregar_dtrecebeult() As Boolean

        tbdtrecebeult.Rows.Clear()
        tbdtrecebeult.Columns.Clear()

        Dim blnt As Boolean = True
        Dim blnt1 As Boolean = True

        carrega_modelos_cor()

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tbdtrecebeult = WebServiceLocal.carregar_data_ultimo_recebimento(wn_wregcliente, tbModeloCor)
            Catch ex As Exception
                blnt1 = False
            End Try
        Else
            Try
                Using ws = New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbdtrecebeult = ws.carregar_data_ultimo_recebimento(wn_wregcliente, tbModeloCor)
                End Using
            Catch ex As Exception
                blnt1 = False
            End Try
        End If
        fechar_aguardando()

        If blnt1 = False Then
            blnt = False
        Else
            If tbdtrecebeult.Columns.Count = 0 Then
                blnt = False
            End If
        End If

        If blnt = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Linear search returning the first non-null date whose codigo matches, or DBNull when there
    ''' is none.
    ''' </summary>
    Public Function buscar_dtrecebeult(ByVal wn_codmodelocor As Integer) As Object

        buscar_dtrecebeult = DBNull.Value

        Dim i As Integer

        For i = 0 To tbdtrecebeult.Rows.Count - 1

            With tbdtrecebeult.Rows(i)

                If .Item("codigo") = wn_codmodelocor Then
                    If Not IsDBNull(.Item("dtrecebeult")) Then
                        buscar_dtrecebeult = .Item("dtrecebeult")
                        Exit For
                    End If
                End If

            End With

        Next

    End Function

    ''' <summary>
    ''' Replaces every quantity in the grid with the store's stock (stLoja.codigo) for the model's
    ''' colors.
    ''' </summary>
    Private Sub navCarregarEstoque_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregarEstoque.LinkClicked

        If tbProdutos.Rows.Count = 0 Then Exit Sub

        Dim i As Integer, j As Integer
        Dim tb As New DataTable

        Dim blnt As Boolean = True
        Dim blnt1 As Boolean = True

        carrega_modelos_cor()

        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.carregar_estoque_modelocor(wn_wregcliente, stLoja.codigo, tbModeloCor)
            Catch ex As Exception
                blnt1 = False
            End Try
        Else
            Try
                Using ws = New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = ws.carregar_estoque_modelocor(wn_wregcliente, stLoja.codigo, tbModeloCor)
                End Using
            Catch ex As Exception
                blnt1 = False
            End Try
        End If
        fechar_aguardando()

        If blnt1 = False Then
            blnt = False
        Else
            If tb.Columns.Count = 0 Then
                blnt = False
            End If
        End If

        ' On failure, the quantities already typed are left untouched.
        If blnt = False Then
            erro_comum("Não foi possível acessar o banco de dados da Retaguarda.")
            Exit Sub
        End If

        ' Every quantity is zeroed first, so products missing from the stock result show 0 rather
        ' than an old value.
        For j = 0 To tbProdutos.Rows.Count - 1
            With tbProdutos.Rows(j)
                .Item("qtde") = 0
            End With
        Next

        ' For each stock row, the first product with the same cod_produto takes its qtde. Stock 3
        ' for product 10 sets only product 10's row to 3.
        For i = 0 To tb.Rows.Count - 1

            For j = 0 To tbProdutos.Rows.Count - 1
                With tbProdutos.Rows(j)

                    If tb.Rows(i).Item("cod_produto") = .Item("cod_produto") Then
                        .Item("qtde") = tb.Rows(i).Item("qtde")
                        Exit For
                    End If

                End With
            Next

        Next

        ' The loaded quantities become the current values rather than pending changes.
        tbProdutos.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Builds the distinct list with a nested scan. Products with colors 5, 5 and 7 yield two rows,
    ''' 5 and 7. It always returns True.
    ''' </summary>
    Public Function carrega_modelos_cor() As Boolean

        tbModeloCor.Rows.Clear()

        Dim i As Integer
        Dim j As Integer
        Dim bln As Boolean

        For i = 0 To tbProdutos.Rows.Count - 1

            With tbProdutos.Rows(i)

                bln = False
                For j = 0 To tbModeloCor.Rows.Count - 1
                    If .Item("cod_modelocor") = tbModeloCor.Rows(j).Item("cod_modelocor") Then
                        bln = True
                        Exit For
                    End If
                Next
                If bln = False Then
                    tbModeloCor.Rows.Add()
                    tbModeloCor.Rows(tbModeloCor.Rows.Count - 1).Item("cod_modelocor") = .Item("cod_modelocor")
                End If

            End With

        Next

        tbModeloCor.AcceptChanges()

        Return True

    End Function


    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        ' Closes the form without printing.
        Me.Dispose()
    End Sub

End Class
End Namespace
