' Searches product models by part of their description, lets the user pick one from a grid, and
' replaces the local store's copy of that model with the server's version. filtrar_descricao
' fetches the matching models and binds them to the grid, either through WebServiceLocal when
' wc_tipoacesso is "D" or through a SOAP client aimed at wc_cnWeb. Choosing a row loads a DataSet
' with the "modelo", "modelo_cor" and "produto" tables into dsModelo. correcao_local then writes
' that DataSet into cnLoja inside one transaction, deleting each row by codigo before inserting it
' again. The search must run before a selection, because the selection reads its codigo from
' tbModelo.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmModelosCorrecao
    ''' <summary>
    ''' Holds the latest search result. The grid is bound to it, and navSelecionar reads the chosen
    ''' model's codigo from it.
    ''' </summary>
    Dim tbModelo As New DataTable
    ''' <summary>
    ''' Filled by navSelecionar and read by correcao_local, which expects the tables "modelo",
    ''' "modelo_cor" and "produto".
    ''' </summary>
    Dim dsModelo As New DataSet

    ''' <summary>
    ''' Starts with an empty search box, so nothing is searched until the user types.
    ''' </summary>
    Private Sub frmModelosCorrecao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextEdit1.Text = ""
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        filtrar_descricao()
    End Sub
    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' Enter runs the same search as SimpleButton3.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            filtrar_descricao()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when matching rows were found and bound. Blank input, a table that fails
    ''' tb_Vazia, zero matches and exceptions all return False. The event handlers here ignore the
    ''' result.
    ''' </summary>
    Function filtrar_descricao() As Boolean
        Dim wc_descricao As String
        wc_descricao = Trim(Me.TextEdit1.Text)
        ' A blank search exits before the grid is cleared or the server is called.
        If wc_descricao = "" Then Return False
        ' These rows belong to the table the grid is still bound to. After a failed search the
        ' grid shows nothing rather than the old matches.
        tbModelo.Rows.Clear()
        '======================================================================
        '                               EXIBIR DADOS
        '======================================================================
        Try
            exibir_aguardando()
            ' "D" uses the local WebServiceLocal object. Any other value builds a SOAP client
            ' whose endpoint is replaced with wc_cnWeb on each call.
            If wc_tipoacesso = "D" Then
                tbModelo = WebServiceLocal.dsProduto_modelo_partedescricao(wn_wregcliente, wc_descricao)
            Else
                Dim ws As New DalreNix.webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tbModelo = ws.dsProduto_modelo_partedescricao(wn_wregcliente, wc_descricao)
            End If
            fechar_aguardando()
            ' tb_Vazia is checked before the row count, so a table it rejects is reported as a
            ' server load failure, not as "not found".
            If tb_Vazia(tbModelo) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            If tbModelo.Rows.Count = 0 Then
                mensagem("Atenção!", "Referência/Modelo não encontrado.")
                Return False
            End If
            ' The binding changes only on success. On any failure it keeps pointing at the table
            ' cleared above.
            Me.ModeloBindingSource.DataSource = tbModelo
            Return True
        Catch ex As Exception
            ' The waiting indicator is closed here as well, so an exception does not leave it
            ' open.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    Private Sub navSelecionar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        ' Exits unless linha_valida accepts the grid's current row. Nothing is fetched or written
        ' until the user confirms.
        If Not linha_valida(Me.GridView1) Then Exit Sub
        ' confirma
        If Not confirma("Correção", "Confirma correção do modelo ?") Then Exit Sub
        ' The row index comes from wn_linhadev, and its codigo is the key sent to
        ' dsProduto_modelo_completo_correcao.
        Dim wn_codigomodelo As Integer = tbModelo.Rows(wn_linhadev(Me.GridView1))("codigo")
        dsModelo.Tables.Clear()
        '======================================================================
        '                               EXIBIR DADOS
        '======================================================================
        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsModelo = WebServiceLocal.dsProduto_modelo_completo_correcao(wn_wregcliente, wn_codigomodelo)
            Else
                Dim ws As New DalreNix.webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                dsModelo = ws.dsProduto_modelo_completo_correcao(wn_wregcliente, wn_codigomodelo)
            End If
            fechar_aguardando()
            ' A DataSet with no tables stops here. If one of the three expected tables is missing,
            ' correcao_local fails inside its own Try and rolls back.
            If dsModelo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Exit Sub
            End If
        Catch ex As Exception
            fechar_aguardando()
            erro_comum("CARREGAR DA WEB - " & ex.Message)
            Exit Sub
        End Try
        ' correcao_local reports its own errors, so only success needs a message here.
        If correcao_local() Then mensagem("Atenção!", "Correção efetuado com sucesso.")
    End Sub
    ''' <summary>
    ''' Copies the server rows in dsModelo into the local tables modelo, modelo_cor and produto. All
    ''' six commands share cnLoja and one transaction. It returns False if the connection or
    ''' transaction cannot be opened, or if any delete or insert throws.
    ''' </summary>
    Function correcao_local() As Boolean
        Dim pModelo As New SqlClient.SqlCommand With {.Connection = cnLoja}
        ' codigo is inserted explicitly, so local rows keep the same keys the server sent.
        pModelo.CommandText = "insert into modelo (ativo,descricao,cod_marca,cod_grupo,cod_genero,cod_categoria,cod_subcategoria,cod_colecao,cod_unidade,tributos_aproximados,ncm,cod_regimeentrada,grade_vitrine,codigo,ifederal,iestadual) " &
        "values (@pativo,@pdescricao,@pcod_marca,@pcod_grupo,@pcod_genero,@pcod_categoria,@pcod_subcategoria,@pcod_colecao,@pcod_unidade,@ptributos_aproximados,@pncm,@pcod_regimeentrada,@pgrade_vitrine,@pcodigo,@pifederal,@piestadual)"
        pModelo.Parameters.Add("pativo", SqlDbType.Int)
        pModelo.Parameters.Add("pdescricao", SqlDbType.VarChar)
        pModelo.Parameters.Add("pcod_marca", SqlDbType.Int)
        pModelo.Parameters.Add("pcod_grupo", SqlDbType.Int)
        pModelo.Parameters.Add("pcod_genero", SqlDbType.Int)
        pModelo.Parameters.Add("pcod_categoria", SqlDbType.Int)
        pModelo.Parameters.Add("pcod_subcategoria", SqlDbType.Int)
        pModelo.Parameters.Add("pcod_colecao", SqlDbType.Int)
        pModelo.Parameters.Add("pcod_unidade", SqlDbType.Int)
        pModelo.Parameters.Add("ptributos_aproximados", SqlDbType.Decimal)
        pModelo.Parameters.Add("pncm", SqlDbType.VarChar)
        pModelo.Parameters.Add("pcod_regimeentrada", SqlDbType.Int)
        pModelo.Parameters.Add("pgrade_vitrine", SqlDbType.VarChar)
        pModelo.Parameters.Add("pcodigo", SqlDbType.Int)
        pModelo.Parameters.Add("pifederal", SqlDbType.Decimal)
        pModelo.Parameters.Add("piestadual", SqlDbType.Decimal)
        '
        Dim pModeloCor As New SqlClient.SqlCommand With {.Connection = cnLoja}
        ' @pprecovenda appears twice in the values list, so precoanterior receives the same value
        ' as precovenda (a precovenda of 59.90 also stores 59.90 as precoanterior).
        pModeloCor.CommandText = "insert into modelo_cor (cod_modelo,cod_cor,cor_aux,precovenda,precovendainicial,precoanterior,ultima_atualizacao,conferido,precoparcelado,precoatacado,codigo) " &
        "values (@pcod_modelo,@pcod_cor,@pcor_aux,@pprecovenda,@pprecovendainicial,@pprecovenda,@pultima_atualizacao,@pconferido,@pprecoparcelado,@pprecoatacado,@pcodigo)"
        pModeloCor.Parameters.Add("pcod_modelo", SqlDbType.Int)
        pModeloCor.Parameters.Add("pcod_cor", SqlDbType.Int)
        pModeloCor.Parameters.Add("pcor_aux", SqlDbType.VarChar)
        pModeloCor.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        pModeloCor.Parameters.Add("pprecovendainicial", SqlDbType.Decimal)
        pModeloCor.Parameters.Add("pultima_atualizacao", SqlDbType.Date)
        pModeloCor.Parameters.Add("pconferido", SqlDbType.VarChar)
        pModeloCor.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        pModeloCor.Parameters.Add("pprecoatacado", SqlDbType.Decimal)
        pModeloCor.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim pProduto As New SqlClient.SqlCommand With {.Connection = cnLoja}
        pProduto.CommandText = "insert into produto (cod_modelocor,cod_tamanho,codbarras,codproprio,codEAN,codigo) " &
        "values (@pcod_modelocor,@pcod_tamanho,@pcodbarras,@pcodproprio,@pcodEAN,@pcodigo)"
        pProduto.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        pProduto.Parameters.Add("pcod_tamanho", SqlDbType.Int)
        pProduto.Parameters.Add("pcodbarras", SqlDbType.VarChar)
        pProduto.Parameters.Add("pcodproprio", SqlDbType.VarChar)
        pProduto.Parameters.Add("pcodEAN", SqlDbType.VarChar)
        pProduto.Parameters.Add("pcodigo", SqlDbType.Int)
        '
        Dim pDelModelo As New SqlClient.SqlCommand With {.Connection = cnLoja}
        ' The delete commands target a single codigo, so only the rows being replaced are removed.
        pDelModelo.CommandText = "delete from modelo where codigo=@pcodigo"
        pDelModelo.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim pDelModeloCor As New SqlClient.SqlCommand With {.Connection = cnLoja}
        pDelModeloCor.CommandText = "delete from modelo_cor where codigo=@pcodigo"
        pDelModeloCor.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim pDelProduto As New SqlClient.SqlCommand With {.Connection = cnLoja}
        pDelProduto.CommandText = "delete from produto where codigo=@pcodigo"
        pDelProduto.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim tran As SqlTransaction
        Try
            ' If opening the connection or starting the transaction fails, the connection is
            ' closed and nothing is written.
            abrir_cnSQL(cnLoja)
            tran = cnLoja.BeginTransaction
            pModelo.Transaction = tran
            pModeloCor.Transaction = tran
            pProduto.Transaction = tran
            pDelModelo.Transaction = tran
            pDelModeloCor.Transaction = tran
            pDelProduto.Transaction = tran
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Return False
        End Try
        Dim x_modelocor, x_modeloprod As Integer
        Try
            ' modelos
            With dsModelo.Tables("modelo").Rows(0)
                ' Delete then insert acts as a replace: when no local row has this codigo, the
                ' delete affects zero rows and the insert adds a new one.
                pDelModelo.Parameters("pcodigo").Value = .Item("codigo")
                pDelModelo.ExecuteNonQuery()
                pModelo.Parameters("pativo").Value = .Item("ativo")
                pModelo.Parameters("pdescricao").Value = .Item("descricao")
                pModelo.Parameters("pcod_marca").Value = .Item("cod_marca")
                pModelo.Parameters("pcod_grupo").Value = .Item("cod_grupo")
                pModelo.Parameters("pcod_genero").Value = .Item("cod_genero")
                pModelo.Parameters("pcod_categoria").Value = .Item("cod_categoria")
                pModelo.Parameters("pcod_subcategoria").Value = .Item("cod_subcategoria")
                pModelo.Parameters("pcod_colecao").Value = .Item("cod_colecao")
                pModelo.Parameters("pcod_unidade").Value = .Item("cod_unidade")
                pModelo.Parameters("ptributos_aproximados").Value = .Item("tributos_aproximados")
                pModelo.Parameters("pncm").Value = .Item("ncm")
                pModelo.Parameters("pcod_regimeentrada").Value = .Item("cod_regimeentrada")
                pModelo.Parameters("pgrade_vitrine").Value = .Item("grade_vitrine")
                pModelo.Parameters("pcodigo").Value = .Item("codigo")
                pModelo.Parameters("pifederal").Value = .Item("ifederal")
                pModelo.Parameters("piestadual").Value = .Item("iestadual")
                pModelo.ExecuteNonQuery()
            End With
            ' modelocor
            For x_modelocor = 0 To dsModelo.Tables("modelo_cor").Rows.Count - 1
                With dsModelo.Tables("modelo_cor").Rows(x_modelocor)
                    pDelModeloCor.Parameters("pcodigo").Value = .Item("codigo")
                    pDelModeloCor.ExecuteNonQuery()
                    pModeloCor.Parameters("pcod_modelo").Value = .Item("cod_modelo")
                    pModeloCor.Parameters("pcod_cor").Value = .Item("cod_cor")
                    pModeloCor.Parameters("pcor_aux").Value = .Item("cor_aux")
                    pModeloCor.Parameters("pprecovenda").Value = .Item("precovenda")
                    pModeloCor.Parameters("pprecovendainicial").Value = .Item("precovendainicial")
                    pModeloCor.Parameters("pprecoparcelado").Value = .Item("precoparcelado")
                    pModeloCor.Parameters("pprecoatacado").Value = .Item("precoatacado")
                    ' ultima_atualizacao and conferido are set locally to the current time and "S"
                    ' instead of being copied from the server row.
                    pModeloCor.Parameters("pultima_atualizacao").Value = Now
                    pModeloCor.Parameters("pconferido").Value = "S"
                    pModeloCor.Parameters("pcodigo").Value = .Item("codigo")
                    pModeloCor.ExecuteNonQuery()
                End With
            Next
            ' produto
            For x_modeloprod = 0 To dsModelo.Tables("produto").Rows.Count - 1
                With dsModelo.Tables("produto").Rows(x_modeloprod)
                    pDelProduto.Parameters("pcodigo").Value = .Item("codigo")
                    pDelProduto.ExecuteNonQuery()
                    pProduto.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                    pProduto.Parameters("pcod_tamanho").Value = .Item("cod_tamanho")
                    pProduto.Parameters("pcodbarras").Value = .Item("codbarras")
                    pProduto.Parameters("pcodproprio").Value = .Item("codproprio")
                    pProduto.Parameters("pcodEAN").Value = .Item("codEAN")
                    pProduto.Parameters("pcodigo").Value = .Item("codigo")
                    pProduto.ExecuteNonQuery()
                End With
            Next

            ' Commit runs only after all three tables have been written. An exception at any step
            ' rolls back every delete and insert made in this call.
            tran.Commit()
            fechar_cn(cnLoja)
            Return True
        Catch ex As Exception
            ' Undoes the partial replace before closing the connection and showing the error.
            tran.Rollback()
            fechar_cn(cnLoja)
            erro_comum("GRAVAÇÃO LOCAL - " & Err.Description)
            Return False
        End Try
    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        ' Disposing the form closes it.
        Me.Dispose()
    End Sub
End Class
End Namespace
