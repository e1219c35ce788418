Namespace DalreNix
Public Class frmNFCeEmissor
    ''' <summary>
    ''' Holds the nfce_emissor rows that the grid edits through NfceemissorBindingSource; after
    ''' loading, each row's senhaPFX is kept decrypted in memory, so the grid shows and edits the
    ''' plain value.
    ''' </summary>
    Dim tbEmissor As New DataTable

    ''' <summary>
    ''' If the local tables cannot be loaded, or come back with no rows, the form disposes itself
    ''' right away instead of opening empty.
    ''' </summary>
    Private Sub frmNFCeEmissor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_tabelas_locais(False) = False Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' When wl_socaixas is False, clears and reloads tbEmissor from nfce_emissor and decrypts the
    ''' passwords. When it is True, the current table is kept and only checked and rebound. Returns
    ''' False on an empty table or on any exception, after the wait indicator is closed and the
    ''' error is shown.
    ''' </summary>
    Function carregar_tabelas_locais(wl_socaixas As Boolean) As Boolean
        If wl_socaixas = False Then
            tbEmissor.Rows.Clear()
        End If
        Try
            exibir_aguardando()
            If wl_socaixas = False Then
                tbEmissor = carrega_cadastro_padrao("nfce_emissor", "codigo", "")
            End If
            fechar_aguardando()
            ' An empty table counts as a failure, so a database with no emitter row never reaches
            ' the grid.
            If tb_Vazia(tbEmissor) = True Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            If wl_socaixas = False Then
                ' Decrypts senhaPFX in place so the user edits plain text. It is not re-encrypted
                ' here because gravar_alteracoes_nfceemissor encrypts each value as it builds the
                ' UPDATE, leaving the in-memory table decrypted.
                acertar_Senha("D")
            End If
            NfceemissorBindingSource.DataSource = tbEmissor
            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Rewrites senhaPFX in every row of tbEmissor in place. "C" encrypts and any other value
    ''' decrypts. A DBNull password makes CStr throw, which the caller's Try turns into a False
    ''' load.
    ''' </summary>
    Function acertar_Senha(wc_crypto As String) As Boolean
        Dim ni As Integer

        For ni = 0 To tbEmissor.Rows.Count - 1
            With tbEmissor.Rows(ni)
                If wc_crypto = "C" Then
                    .Item("senhaPFX") = criptografa(CStr(.Item("senhaPFX")), "CHAVE_CRIPTOGRAFIA")
                Else
                    .Item("senhaPFX") = descriptografa(CStr(.Item("senhaPFX")), "CHAVE_CRIPTOGRAFIA")
                End If

            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' PostEditor and EndEdit push the cell still being edited into the DataTable first. Without
    ''' them, the last typed value would not reach the save.
    ''' </summary>
    Private Sub cmdSalvar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSalvar.ItemClick
        VGridControl1.PostEditor()
        NfceemissorBindingSource.EndEdit()
        ' Declining the confirmation or a failed save returns early and keeps the form open with
        ' the edits intact.
        If confirma("Salvar", "Deseja salvar alterações ?") = False Then Exit Sub
        If gravar_alteracoes_nfceemissor(tbEmissor, True) = False Then Exit Sub
        mensagem("Atenção!", "Atualizações efetuadas com sucesso.")
        Me.Dispose()
        Exit Sub
    End Sub
    ''' <summary>
    ''' Writes every row of tb back to nfce_emissor as an UPDATE keyed by codigo, all inside one
    ''' transaction on cnLoja. Returns True only after commit. wl_mensagem decides whether errors
    ''' are shown to the user; False is returned either way.
    ''' </summary>
    Public Function gravar_alteracoes_nfceemissor(tb As DataTable, wl_mensagem As Boolean) As Boolean
        Dim wl_sqlOK As Boolean = False
        Dim cm1 As New SqlClient.SqlCommand
        cm1.Connection = cnLoja
        cm1.CommandText = "delete from nfce_emissor"
        Dim cm As New SqlClient.SqlCommand
        cm.Connection = cnLoja
        cm.CommandText = "update nfce_emissor set cod_regime=@pcod_regime,razaonfe=@prazaonfe,cnpj=@pcnpj,ie=@pie,cep=@pcep,tipologradouro=@ptipologradouro,logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,cidadeibge=@pcidadeibge,idcsc=@pidcsc, csc=@pcsc, linkqrcode=@plinkqrcode, ibgeUF=@pibgeUF, dadosPFX=@pdadosPFX, senhaPFX=@psenhaPFX, validadePFX=@pvalidadePFX, cfop=@pcfop,icms_cst=@picms_cst,icms_aliquota=@picms_aliquota,pis_cst=@ppis_cst,pis_aliquota=@ppis_aliquota,cofins_cst=@pcofins_cst,cofins_aliquota=@pcofins_aliquota,cfopST=@pcfopST,icms_cstST=@picms_cstST,icms_aliquotaST=@picms_aliquotaST,pis_cstST=@ppis_cstST,pis_aliquotaST=@ppis_aliquotaST,cofins_cstST=@pcofins_cstST,cofins_aliquotaST=@pcofins_aliquotaST,obsSAT=@pobsSAT where codigo=@pcodigo"
        ' Parameters are declared once with their SQL types. Only their values are replaced for
        ' each row, so the same command is reused across the loop.
        cm.Parameters.Add("pcod_regime", SqlDbType.Int)
        cm.Parameters.Add("prazaonfe", SqlDbType.VarChar)
        cm.Parameters.Add("pcnpj", SqlDbType.VarChar)
        cm.Parameters.Add("pie", SqlDbType.VarChar)
        cm.Parameters.Add("pcep", SqlDbType.VarChar)
        cm.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        cm.Parameters.Add("plogradouro", SqlDbType.VarChar)
        cm.Parameters.Add("pnumero", SqlDbType.VarChar)
        cm.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        cm.Parameters.Add("pbairro", SqlDbType.VarChar)
        cm.Parameters.Add("pcidade", SqlDbType.VarChar)
        cm.Parameters.Add("pestado", SqlDbType.VarChar)
        cm.Parameters.Add("pcidadeibge", SqlDbType.Int)
        cm.Parameters.Add("pidcsc", SqlDbType.VarChar)
        cm.Parameters.Add("pcsc", SqlDbType.VarChar)
        cm.Parameters.Add("plinkqrcode", SqlDbType.VarChar)
        cm.Parameters.Add("pibgeUF", SqlDbType.Int)
        cm.Parameters.Add("pdadosPFX", SqlDbType.VarChar)
        cm.Parameters.Add("psenhaPFX", SqlDbType.VarChar)
        cm.Parameters.Add("pvalidadePFX", SqlDbType.VarChar)
        cm.Parameters.Add("pcfop", SqlDbType.VarChar)
        cm.Parameters.Add("picms_cst", SqlDbType.VarChar)
        cm.Parameters.Add("picms_aliquota", SqlDbType.Decimal)
        cm.Parameters.Add("ppis_cst", SqlDbType.VarChar)
        cm.Parameters.Add("ppis_aliquota", SqlDbType.Decimal)
        cm.Parameters.Add("pcofins_cst", SqlDbType.VarChar)
        cm.Parameters.Add("pcofins_aliquota", SqlDbType.Decimal)
        cm.Parameters.Add("pcfopST", SqlDbType.VarChar)
        cm.Parameters.Add("picms_cstST", SqlDbType.VarChar)
        cm.Parameters.Add("picms_aliquotaST", SqlDbType.Decimal)
        cm.Parameters.Add("ppis_cstST", SqlDbType.VarChar)
        cm.Parameters.Add("ppis_aliquotaST", SqlDbType.Decimal)
        cm.Parameters.Add("pcofins_cstST", SqlDbType.VarChar)
        cm.Parameters.Add("pcofins_aliquotaST", SqlDbType.Decimal)
        cm.Parameters.Add("pobsSAT", SqlDbType.VarChar)

        cm.Parameters.Add("pcodigo", SqlDbType.Int)
        Dim tra As SqlClient.SqlTransaction
        Dim ni As Integer
        Try

            ' Opening the connection and starting the transaction are guarded separately. A
            ' failure here only closes the connection, because no transaction exists yet to roll
            ' back.
            abrir_cnSQL(cnLoja)
            tra = cnLoja.BeginTransaction
            cm1.Transaction = tra
            cm.Transaction = tra
        Catch ex As Exception
            fechar_cn(cnLoja)
            If wl_mensagem = True Then
                erro_comum(Err.Description)
            End If
            Return False
        End Try

        Try
            ' Each row becomes one UPDATE. A row whose codigo matches nothing in the table changes
            ' zero records without raising an error, and no row is inserted.
            For ni = 0 To tb.Rows.Count - 1
                With tb.Rows(ni)
                    cm.Parameters("pcod_regime").Value = .Item("cod_regime")
                    cm.Parameters("prazaonfe").Value = .Item("razaonfe")
                    cm.Parameters("pcnpj").Value = .Item("cnpj")
                    cm.Parameters("pie").Value = .Item("ie")
                    cm.Parameters("pcep").Value = .Item("cep")
                    cm.Parameters("ptipologradouro").Value = .Item("tipologradouro")
                    cm.Parameters("plogradouro").Value = .Item("logradouro")
                    cm.Parameters("pnumero").Value = .Item("numero")
                    cm.Parameters("pcomplemento").Value = .Item("complemento")
                    cm.Parameters("pbairro").Value = .Item("bairro")
                    cm.Parameters("pcidade").Value = .Item("cidade")
                    cm.Parameters("pestado").Value = .Item("estado")
                    cm.Parameters("pcidadeibge").Value = .Item("cidadeibge")
                    cm.Parameters("pidcsc").Value = .Item("idcsc")
                    cm.Parameters("pcsc").Value = .Item("csc")
                    cm.Parameters("plinkqrcode").Value = .Item("linkqrcode")
                    cm.Parameters("pibgeUF").Value = .Item("ibgeUF")
                    cm.Parameters("pdadosPFX").Value = .Item("dadosPFX")
                    ' The decrypted password from the table is encrypted only in the parameter
                    ' value. The database receives the encrypted form while the DataTable keeps
                    ' the plain one, which matches what acertar_Senha("D") produced on load.
                    cm.Parameters("psenhaPFX").Value = criptografa(CStr(.Item("senhaPFX")), "CHAVE_CRIPTOGRAFIA")
                    cm.Parameters("pvalidadePFX").Value = .Item("validadePFX")
                    cm.Parameters("pcfop").Value = .Item("cfop")
                    cm.Parameters("picms_cst").Value = .Item("icms_cst")
                    cm.Parameters("picms_aliquota").Value = .Item("icms_aliquota")
                    cm.Parameters("ppis_cst").Value = .Item("pis_cst")
                    cm.Parameters("ppis_aliquota").Value = .Item("pis_aliquota")
                    cm.Parameters("pcofins_cst").Value = .Item("cofins_cst")
                    cm.Parameters("pcofins_aliquota").Value = .Item("cofins_aliquota")
                    cm.Parameters("pcfopST").Value = .Item("cfopST")
                    cm.Parameters("picms_cstST").Value = .Item("icms_cstST")
                    cm.Parameters("picms_aliquotaST").Value = .Item("icms_aliquotaST")
                    cm.Parameters("ppis_cstST").Value = .Item("pis_cstST")
                    cm.Parameters("ppis_aliquotaST").Value = .Item("pis_aliquotaST")
                    cm.Parameters("pcofins_cstST").Value = .Item("cofins_cstST")
                    cm.Parameters("pcofins_aliquotaST").Value = .Item("cofins_aliquotaST")
                    cm.Parameters("pobsSAT").Value = .Item("obsSAT")
                    cm.Parameters("pcodigo").Value = .Item("codigo")

                    cm.ExecuteNonQuery()
                End With
            Next
            ' The commit happens only after every row has executed, so the table is saved
            ' completely or not at all.
            tra.Commit()
            fechar_cn(cnLoja)
        Catch ex As Exception
            ' Rolling back undoes the rows already updated in this call. For example, if the third
            ' of three rows fails, the first two are restored as well.
            tra.Rollback()
            fechar_cn(cnLoja)
            If wl_mensagem = True Then
                erro_comum(Err.Description)
            End If
            Return False

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Closes the form without saving, so edits held only in tbEmissor are discarded.
    ''' </summary>
    Private Sub cmdSair_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdSair.ItemClick
        Me.Dispose()
    End Sub
End Class
End Namespace
