' Loads the photos of the current model from the server and shows them in a DevExpress gallery,
' one group per colour. Load first calls carrega_dataset, which fills dsTabelas and sets
' stDigital.tipofotoproduto. When that mode is not 1, Load also calls
' carrega_dataset_somente_links, which expands each colour's link columns into tbFotosMarketPlace
' and tbFotosMarketPlaceCores. Mode 1 shows only the file photos, mode 4 only the link photos, and
' modes 2 and 3 show both, with link photos merged into the file group of the same caption. File
' items are captioned "F…" and link items "MP…", and the double-click and view handlers use that
' prefix to choose between opening a file and showing a link.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.Gallery
Imports System.ServiceModel
Namespace DalreNix
Public Class frmDigitalFotosFTP

    ''' <summary>
    ''' Holds the tables returned by carrega_dataset: digital_fotos, cores_fotos (the modelo_cor
    ''' rows), digital_parametros and parametros. Later methods read them by these names.
    ''' </summary>
    Public dsTabelas As New DataSet
    ''' <summary>
    ''' One row per colour photo record, with ten link columns whose nulls the query turns into
    ''' empty strings.
    ''' </summary>
    Dim tbSelectLinks As New DataTable
    ''' <summary>
    ''' One row per nonblank link, holding codigo (the photo record code), nome_foto (the "MP…"
    ''' caption) and link. Its columns are created once, in carrega_dataset_somente_links.
    ''' </summary>
    Dim tbFotosMarketPlace As New DataTable
    ''' <summary>
    ''' One row per distinct codigo in tbFotosMarketPlace, in order of first appearance, with its
    ''' colour name. Each row becomes one gallery group in criar_grupos_mp.
    ''' </summary>
    Dim tbFotosMarketPlaceCores As New DataTable
    Dim wn_numerofotomp As Integer

    Const CP_NOCLOSE_BUTTON = &H200
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Obtém os parâmetros de criação do formulário.
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Define o estilo para não disponibilizar o botão fechar.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            ' Retorna os parâmetros alterados.
            Return myCp
        End Get
    End Property
    ''' <summary>
    ''' The order matters: carrega_dataset must succeed first, because it reads tipofotoproduto, and
    ''' that value decides whether the link query runs and which display branch follows. On any
    ''' failure the error has already been shown, and the form is disposed.
    ''' </summary>
    Private Sub frmDigitalFotosFTP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LabelControl1.Text = stModelo.descr_marca
        LabelControl2.Text = stModelo.descr_modelo
        ' Fixed local folder. It is used as the gallery's FilterCaption and as the base path for
        ' file photos when arquivosonline is off.
        stDigital.pasta_fotos = "C:\LordaNorDigital"

        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If

        If stDigital.tipofotoproduto <> 1 Then
            If carrega_dataset_somente_links() = False Then
                Dispose()
                Exit Sub
            End If
        End If

        ' ZoomInside scales each image to fit its cell while keeping its proportions.
        GalleryControl1.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside


        ' Any value other than 1 to 4 shows nothing. Modes 2 and 3 pass the combined count, so 1
        ' file photo plus 2 link rows gives 3 and a 384x288 cell size. Both calls use that count,
        ' so the second call sets the same size again.
        Select Case stDigital.tipofotoproduto
            Case 1
                exibir_fotos_padrao(dsTabelas.Tables("digital_fotos").Rows.Count)
            Case 2
                Dim wn_qtd As Integer
                wn_qtd = dsTabelas.Tables("digital_fotos").Rows.Count + tbFotosMarketPlace.Rows.Count
                exibir_fotos_padrao(wn_qtd)
                exibir_fotos_marketplace(wn_qtd)
            Case 3
                Dim wn_qtd As Integer
                wn_qtd = dsTabelas.Tables("digital_fotos").Rows.Count + tbFotosMarketPlace.Rows.Count
                exibir_fotos_padrao(wn_qtd)
                exibir_fotos_marketplace(wn_qtd)
            Case 4
                ' Only the link photos are shown here, so the digital_fotos rows loaded by
                ' carrega_dataset are not displayed in this mode.
                exibir_fotos_marketplace(tbFotosMarketPlace.Rows.Count)

        End Select

    End Sub
    ''' <summary>
    ''' Describes a multi-table query in six DataTables through the tabelas_SELECT_* helpers, then
    ''' runs it with select_tabelas_padrao. The query goes to the local service when wc_tipoacesso
    ''' is "D", otherwise to the SOAP client at wc_cnWeb. It returns False, after showing the
    ''' message, on an empty result or any exception.
    ''' </summary>
    Function carrega_dataset() As Boolean

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim groups As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, groups)

        tabelas_SELECT_inserirtabela(tabelas, "digital_fotos", "digital_fotos", 0)
        tabelas_SELECT_inserircampos(campos, "digital_fotos", "*")
        ' Each model-specific table is filtered by cod_modelo equal to the current model.
        tabelas_SELECT_inserirwhere(where, "digital_fotos", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")

        tabelas_SELECT_inserirtabela(tabelas, "modelo_cor", "cores_fotos", 0)
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "codigo")
        ' qtde starts at 0 in every colour row so that preencher_resumo can count photos into it.
        tabelas_SELECT_inserircampos(campos, "modelo_cor", "cor_aux,cast(0 as int) as qtde")
        tabelas_SELECT_inserirwhere(where, "modelo_cor", "cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        ' The cor_aux order here becomes the order in which criar_grupos creates the file groups.
        tabelas_SELECT_inserirorder(order, "modelo_cor", "cor_aux")

        ' The parameter tables have no filter. Only Rows(0) of each is read below.
        tabelas_SELECT_inserirtabela(tabelas, "digital_parametros", "digital_parametros", 0)
        tabelas_SELECT_inserircampos(campos, "digital_parametros", "*")
        tabelas_SELECT_inserirtabela(tabelas, "parametros", "parametros", 0)
        tabelas_SELECT_inserircampos(campos, "parametros", "tipofotoproduto")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, groups)
            Else
                Dim wb As New webLordaNor.ServiceNVSoapClient
                Try
                    wb.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dsTabelas = wb.select_tabelas_padrao(wn_wregcliente, tabelas, campos, where, join, order, groups)
                Finally
                    ' Abort in Finally discards the channel whether or not the call threw.
                    wb.Abort()
                End Try
            End If
            fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Rows(0) throws if a parameter table is empty, and the Catch then returns False.
            ' flagfotos drives the choice between the tempdigital folder and pasta_fotos in
            ' novo_grupo and in both handlers.
            stDigital.arquivosonline = dsTabelas.Tables("digital_parametros").Rows(0).Item("flagfotos")
            stDigital.pasta_google = dsTabelas.Tables("digital_parametros").Rows(0).Item("pastafotos")
            stDigital.tipofotoproduto = dsTabelas.Tables("parametros").Rows(0).Item("tipofotoproduto")

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Runs one joined query and returns a single table. The inner join keeps only photo records
    ''' whose modelo_cor row belongs to the current model. On success it builds the link tables
    ''' through preencher_tabela_fotos_marketplace.
    ''' </summary>
    Function carrega_dataset_somente_links() As Boolean

        Dim tabelas As New DataTable("tabelas")
        Dim campos As New DataTable("campos")
        Dim join As New DataTable("join")
        Dim where As New DataTable("where")
        Dim order As New DataTable("order")
        Dim groups As New DataTable("group")

        tabelas_SELECT_criar(tabelas, campos, join, where, order, groups)

        tabelas_SELECT_inserirtabela(tabelas, "modelo_cor_fotos", "modelo_cor_fotos", 0)

        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "modelo_cor_fotos.codigo as codigo_foto")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "modelo_cor_fotos.cod_modelocor")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "modelo_cor.cor_aux")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(mp_modelo_cor.codigo,0) as codigo_modelocormp")
        ' isnull turns a missing link into '', which inserir_linha_tabela_marketplace skips after
        ' trimming.
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg01,'') as linkimg01")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg02,'') as linkimg02")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg03,'') as linkimg03")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg04,'') as linkimg04")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg05,'') as linkimg05")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg06,'') as linkimg06")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg07,'') as linkimg07")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg08,'') as linkimg08")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg09,'') as linkimg09")
        tabelas_SELECT_inserircampos(campos, "modelo_cor_fotos", "isnull(linkimg10,'') as linkimg10")


        tabelas_SELECT_inserirjoin(join, "modelo_cor_fotos", "inner join modelo_cor on modelo_cor_fotos.cod_modelocor=modelo_cor.codigo")
        tabelas_SELECT_inserirjoin(join, "modelo_cor_fotos", "left join mp_modelo_cor on modelo_cor_fotos.cod_modelocor=mp_modelo_cor.cod_modelocor")
        tabelas_SELECT_inserirwhere(where, "modelo_cor_fotos", "modelo_cor.cod_modelo", "Int", stModelo.cod_modelo, Today, "", 0, False, "=")
        tabelas_SELECT_inserirorder(order, "modelo_cor_fotos", "modelo_cor.cor_aux")

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                tbSelectLinks = WebServiceLocal.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, groups)
            Else
                Dim wb As New webLordaNor.ServiceNVSoapClient
                Try
                    wb.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tbSelectLinks = wb.select_tabelas_padrao_unica(wn_wregcliente, tabelas, campos, where, join, order, groups)
                Finally
                    wb.Abort()
                End Try
            End If
            fechar_aguardando()

            ' When tb_Vazia returns True the method fails, and Load then disposes the form in
            ' modes 2 to 4 even if file photos exist.
            If tb_Vazia(tbSelectLinks) Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' Columns are added only when the table has none, so a repeated call does not try to
            ' add them twice.
            If tbFotosMarketPlace.Columns.Count = 0 Then
                tbFotosMarketPlace.Columns.Add("codigo", GetType(Integer))
                tbFotosMarketPlace.Columns.Add("nome_foto", GetType(String))
                tbFotosMarketPlace.Columns.Add("link", GetType(String))
            End If

            If tbFotosMarketPlaceCores.Columns.Count = 0 Then
                tbFotosMarketPlaceCores.Columns.Add("codigo", GetType(Integer))
                tbFotosMarketPlaceCores.Columns.Add("cor", GetType(String))
            End If

            preencher_tabela_fotos_marketplace()

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Clears both link tables and refills them from tbSelectLinks. Each source row can give up to
    ''' ten link rows, numbered 1 to 10 after the column they came from.
    ''' </summary>
    Function preencher_tabela_fotos_marketplace() As Boolean

        wn_numerofotomp = 1
        tbFotosMarketPlace.Rows.Clear()
        tbFotosMarketPlaceCores.Rows.Clear()

        For x = 0 To tbSelectLinks.Rows.Count - 1
            With tbSelectLinks.Rows(x)
                ' codigo_foto is passed both as the grouping code and as the number inside the
                ' caption. The caption is "MP", then strzeron of codigo_foto with width 8, then
                ' strzeron of the link number with width 2. So linkimg01 and linkimg03 on one
                ' record give two rows that differ only in their last part.
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg01"), .Item("codigo_foto"), 1)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg02"), .Item("codigo_foto"), 2)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg03"), .Item("codigo_foto"), 3)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg04"), .Item("codigo_foto"), 4)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg05"), .Item("codigo_foto"), 5)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg06"), .Item("codigo_foto"), 6)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg07"), .Item("codigo_foto"), 7)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg08"), .Item("codigo_foto"), 8)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg09"), .Item("codigo_foto"), 9)
                inserir_linha_tabela_marketplace(.Item("codigo_foto"), .Item("cor_aux"), .Item("linkimg10"), .Item("codigo_foto"), 10)
            End With
        Next

        Return True

    End Function
    ''' <summary>
    ''' Adds one link row unless the trimmed link is blank, which returns True without changes. It
    ''' then records the colour for wn_codigo if that code is not listed yet. Because the code is
    ''' the photo record's, two records of the same colour add two colour rows with the same cor.
    ''' </summary>
    Function inserir_linha_tabela_marketplace(wn_codigo As Integer, wc_cor As String, wc_link As String, wn_codigofoto As Integer, wn_numerolink As Integer) As Boolean

        wc_link = Trim(wc_link)

        If wc_link = "" Then
            Return True
        End If

        ' Rows.Add() with no arguments appends an empty row, which is then filled through the last
        ' index.
        tbFotosMarketPlace.Rows.Add()
        With tbFotosMarketPlace.Rows(tbFotosMarketPlace.Rows.Count - 1)
            .Item("codigo") = wn_codigo
            .Item("nome_foto") = "MP" & strzeron(wn_codigofoto, 8) & strzeron(wn_numerolink, 2)
            .Item("link") = wc_link
        End With

        wn_numerofotomp = wn_numerofotomp + 1

        Dim wn_linha As Integer
        Dim wl_achou As Boolean = False
        ' A linear search; the first match stops it, so each codigo appears once in
        ' tbFotosMarketPlaceCores.
        For wn_linha = 0 To tbFotosMarketPlaceCores.Rows.Count - 1
            With tbFotosMarketPlaceCores.Rows(wn_linha)
                If .Item("codigo") = wn_codigo Then
                    wl_achou = True
                    Exit For
                End If
            End With
        Next

        If Not wl_achou Then
            tbFotosMarketPlaceCores.Rows.Add()
            tbFotosMarketPlaceCores.Rows(tbFotosMarketPlaceCores.Rows.Count - 1).Item("codigo") = wn_codigo
            tbFotosMarketPlaceCores.Rows(tbFotosMarketPlaceCores.Rows.Count - 1).Item("cor") = wc_cor
        End If

        Return True

    End Function
    ''' <summary>
    ''' For each colour row, counts the digital_fotos rows whose cod_modelocor equals its codigo,
    ''' adding into qtde. For example, three photos with cod_modelocor 7 leave qtde 3 on the row
    ''' with codigo 7. Counts accumulate, so a second call would double them.
    ''' </summary>
    Function preencher_resumo() As Boolean

        For x = 0 To dsTabelas.Tables("digital_fotos").Rows.Count - 1
            For y = 0 To dsTabelas.Tables("cores_fotos").Rows.Count - 1
                With dsTabelas.Tables("cores_fotos").Rows(y)
                    If dsTabelas.Tables("digital_fotos").Rows(x).Item("cod_modelocor") = .Item("codigo") Then
                        .Item("qtde") = .Item("qtde") + 1
                    End If
                End With
            Next
        Next

        Return True

    End Function
    ''' <summary>
    ''' Cell size by count: 1 gives 768x500, 2 or 3 give 384x288, and anything else, including 0,
    ''' gives 120x90.
    ''' </summary>
    Function exibir_fotos_padrao(wn_qtd As Integer) As Boolean

        Select Case wn_qtd
            Case 1
                GalleryControl1.Gallery.ImageSize = New Size(768, 500)
            Case 2
                GalleryControl1.Gallery.ImageSize = New Size(384, 288)
            Case 3
                GalleryControl1.Gallery.ImageSize = New Size(384, 288)
            Case Else
                GalleryControl1.Gallery.ImageSize = New Size(120, 90)
        End Select


        GalleryControl1.Gallery.ShowItemText = True
        GalleryControl1.Gallery.FilterCaption = stDigital.pasta_fotos

        ' preencher_resumo must run before criar_grupos, because groups are created only for
        ' colours whose qtde is not zero.
        preencher_resumo()
        criar_grupos()

        Return True

    End Function
    ''' <summary>
    ''' Applies the same size rule as exibir_fotos_padrao but sets no FilterCaption, then creates
    ''' the link groups.
    ''' </summary>
    Function exibir_fotos_marketplace(wn_qtd As Integer) As Boolean

        Select Case wn_qtd
            Case 1
                GalleryControl1.Gallery.ImageSize = New Size(768, 500)
            Case 2
                GalleryControl1.Gallery.ImageSize = New Size(384, 288)
            Case 3
                GalleryControl1.Gallery.ImageSize = New Size(384, 288)
            Case Else
                GalleryControl1.Gallery.ImageSize = New Size(120, 90)
        End Select


        GalleryControl1.Gallery.ShowItemText = True

        criar_grupos_mp()

        Return True

    End Function
    ''' <summary>
    ''' wi2 counts only the groups created, so it equals each new group's index only while the
    ''' gallery started with no groups. Load ensures this by building the file groups first.
    ''' </summary>
    Function criar_grupos() As Boolean

        Dim wi As Integer
        Dim wi2 As Integer = 0
        For wi = 0 To dsTabelas.Tables("cores_fotos").Rows.Count - 1
            With dsTabelas.Tables("cores_fotos").Rows(wi)
                If .Item("qtde") <> 0 Then
                    novo_grupo(.Item("codigo"), .Item("cor_aux"), wi2)
                    wi2 = wi2 + 1
                End If

            End With
        Next

        Return True

    End Function
    ''' <summary>
    ''' Adds a group captioned with the colour, then adds one item for each digital_fotos row of
    ''' that colour. The file name is "F", then strzeron of codigo with width 10, then "." and the
    ''' trimmed extensao. An exception on any photo is swallowed, so that photo is simply left out.
    ''' </summary>
    Function novo_grupo(wn_codmodelocor As Integer, wc_nomegrupo As String, wn_indicegrupo As Integer) As Boolean


        Dim wi As Integer

        Dim item As New GalleryItemGroup()
        item.Caption = wc_nomegrupo
        GalleryControl1.Gallery.Groups.Add(item)

        Dim wimage As Image
        Dim wc_nomearquivofoto As String
        ' arquivosonline reads the file from CurDir()\tempdigital; otherwise it is read from
        ' pasta_fotos.
        If stDigital.arquivosonline Then

            For wi = 0 To dsTabelas.Tables("digital_fotos").Rows.Count - 1
                With dsTabelas.Tables("digital_fotos").Rows(wi)
                    If .Item("cod_modelocor") = wn_codmodelocor Then
                        Try

                            Dim wc_nomearquivofotogoogle As String = "F" & strzeron(.Item("codigo"), 10) & "." & Trim(.Item("extensao"))
                            Dim wc_nomearquivocompletofoto As String = "F" & strzeron(.Item("codigo"), 10) & "." & Trim(.Item("extensao"))

                            Dim wc_nomecompletoarquivotemporario As String = CurDir() & "\tempdigital\" & wc_nomearquivocompletofoto

                            downloadarquivoprovisorio(wc_nomearquivofotogoogle, wc_nomecompletoarquivotemporario)
                            ' The image is copied into a new Bitmap so the stream can be closed.
                            ' An image made by Image.FromStream needs its stream kept open for its
                            ' whole lifetime.
                            Using FS As New System.IO.FileStream(wc_nomecompletoarquivotemporario, IO.FileMode.Open)
                                Using wimagemtemp As Image = Image.FromStream(FS)
                                    wimage = New Bitmap(wimagemtemp)
                                End Using
                            End Using

                            ' The caption is the bare file name. The handlers rebuild the full
                            ' path from it using the same folder rule.
                            GalleryControl1.Gallery.Groups(wn_indicegrupo).Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(wimage, wc_nomearquivocompletofoto, ""))
                        Catch ex As Exception
                        End Try
                    End If
                End With
            Next
        Else
            For wi = 0 To dsTabelas.Tables("digital_fotos").Rows.Count - 1
                With dsTabelas.Tables("digital_fotos").Rows(wi)
                    If .Item("cod_modelocor") = wn_codmodelocor Then
                        Try
                            wc_nomearquivofoto = "F" & strzeron(.Item("codigo"), 10) & "." & Trim(.Item("extensao"))

                            wimage = Image.FromFile(stDigital.pasta_fotos & "\" & wc_nomearquivofoto)
                            GalleryControl1.Gallery.Groups(wn_indicegrupo).Items.Add(New DevExpress.XtraBars.Ribbon.GalleryItem(wimage, wc_nomearquivofoto, ""))
                        Catch ex As Exception
                        End Try
                    End If
                End With
            Next
        End If

        Return True

    End Function
    Function downloadarquivoprovisorio(wc_nomearquivo As String, wc_nomecompletoarquivotemporario As String) As Boolean

        Return True

    End Function
    ''' <summary>
    ''' Creates one group per row of tbFotosMarketPlaceCores. The waiting indicator covers the loop
    ''' because every item is fetched from its link.
    ''' </summary>
    Function criar_grupos_mp() As Boolean

        Dim wi As Integer
        Dim wi2 As Integer

        wi2 = 0

        exibir_aguardando()
        For wi = 0 To tbFotosMarketPlaceCores.Rows.Count - 1
            With tbFotosMarketPlaceCores.Rows(wi)
                ' The running index is used as the target group only outside modes 2 and 3. There,
                ' in mode 4, the gallery starts empty, so the index matches the group just added.
                novo_grupo_mp(.Item("codigo"), .Item("cor"), wi2)
                wi2 = wi2 + 1
            End With
        Next
        fechar_aguardando()

        Return True

    End Function
    Function novo_grupo_mp(wn_codigo As Integer, wc_nomegrupo As String, wn_indicegrupo As Integer) As Boolean

        ' In modes 2 and 3 the link photos join the first existing group with the same caption,
        ' which is a colour name, as with the file groups. If there is none, they go into a new
        ' group at the last index.
        If stDigital.tipofotoproduto = 2 Or stDigital.tipofotoproduto = 3 Then
            Dim wn_indicetabelagrupo As Integer = -1
            For i = 0 To GalleryControl1.Gallery.Groups.Count - 1
                If GalleryControl1.Gallery.Groups(i).Caption = wc_nomegrupo Then
                    wn_indicetabelagrupo = i
                    Exit For
                End If
            Next

            If Not wn_indicetabelagrupo = -1 Then
                wn_indicegrupo = wn_indicetabelagrupo
            Else
                Dim item As New GalleryItemGroup()
                item.Caption = wc_nomegrupo
                GalleryControl1.Gallery.Groups.Add(item)
                wn_indicegrupo = GalleryControl1.Gallery.Groups.Count - 1
            End If
        Else
            ' In other modes a group is always added, and wn_indicegrupo keeps the index the
            ' caller passed.
            Dim item As New GalleryItemGroup()
            item.Caption = wc_nomegrupo
            GalleryControl1.Gallery.Groups.Add(item)
        End If

        Dim wimage As Image

        For wi = 0 To tbFotosMarketPlace.Rows.Count - 1
            With tbFotosMarketPlace.Rows(wi)
                If .Item("codigo") = wn_codigo Then
                    Try
                        ' PictureBox1.Load fetches the image from the link synchronously. Any
                        ' failure is swallowed, so that photo is left out of the group.
                        PictureBox1.ImageLocation = .Item("link")
                        PictureBox1.Load()
                        wimage = PictureBox1.Image
                        GalleryControl1.Gallery.Groups(wn_indicegrupo).Items.Add(New GalleryItem(wimage, .Item("nome_foto"), ""))
                    Catch ex As Exception
                    End Try
                End If
            End With
        Next

        Return True

    End Function
    ''' <summary>
    ''' A caption starting with "MP" marks a link photo: its link is found by nome_foto, and
    ''' frmMP_FotosCorVerFoto is shown modally with indicefoto set to 0. Any other caption is
    ''' treated as a file name, resolved with the same folder rule as novo_grupo and passed to
    ''' Process.Start. Errors from Process.Start are shown through erro_comum.
    ''' </summary>
    Private Sub GalleryControlGallery1_ItemDoubleClick(ByVal sender As Object, ByVal e As GalleryItemClickEventArgs) Handles GalleryControl1.Gallery.ItemDoubleClick

        Dim wl_marketplace As Boolean = False
        If Mid(e.Item.Caption, 1, 2) = "MP" Then
            wl_marketplace = True
        End If

        If wl_marketplace Then
            stDigital.indicefoto = 0
            stDigital.linkfoto = find_dataset_string_string(tbFotosMarketPlace, "nome_foto", "link", e.Item.Caption)
            frmMP_FotosCorVerFoto.ShowDialog()

        Else
            If stDigital.arquivosonline Then
                stDigital.nome_completo = CurDir() & "\tempdigital\" & e.Item.Caption
            Else
                stDigital.nome_completo = stDigital.pasta_fotos & "\" & e.Item.Caption
            End If

            Try
                System.Diagnostics.Process.Start(stDigital.nome_completo)
            Catch ex As Exception
                erro_comum(ex.Message)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Does the same as the double-click, but for the first checked item only. At least one item
    ''' must be checked, and the first one must be visible.
    ''' </summary>
    Private Sub navVisualizar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVisualizar.LinkClicked

        If GalleryControl1.Gallery.GetCheckedItems.Count = 0 Then
            mensagem("Atenção!", "Selecione um documento.")
            Exit Sub
        End If

        If Not GalleryControl1.Gallery.GetCheckedItems().Item(0).Visible Then
            mensagem("Atenção!", "Selecione um documento.")
            Exit Sub
        End If

        Dim wc_nomearquivo As String = Trim(GalleryControl1.Gallery.GetCheckedItems().Item(0).Caption)

        Dim wl_marketplace As Boolean = False
        If Mid(wc_nomearquivo, 1, 2) = "MP" Then
            wl_marketplace = True
        End If

        If wl_marketplace Then
            stDigital.indicefoto = 0
            stDigital.linkfoto = find_dataset_string_string(tbFotosMarketPlace, "nome_foto", "link", wc_nomearquivo)
            frmMP_FotosCorVerFoto.ShowDialog()

        Else
            If stDigital.arquivosonline Then
                stDigital.nome_completo = CurDir() & "\tempdigital\" & wc_nomearquivo
            Else
                stDigital.nome_completo = stDigital.pasta_fotos & "\" & wc_nomearquivo
            End If

            Try
                System.Diagnostics.Process.Start(stDigital.nome_completo)
            Catch ex As Exception
                erro_comum(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Disposing closes the form; the window's close button is disabled through CreateParams.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
