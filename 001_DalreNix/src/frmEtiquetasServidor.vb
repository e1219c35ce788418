' Fetches a table of labels from a SOAP web service, shows it in a grid, and lets the user add the
' selected label to the store database through cnLoja. On load, carregar_etiquetas fills
' tbEtiquetas, and the form disposes itself if that fails. Including a label inserts it as active
' and sets it as the store's label type only when frmSuporte's label table is empty. Otherwise the
' label is inserted inactive. Success sets wl_confirma and closes the form.
Namespace DalreNix
Public Class frmEtiquetasServidor

    ''' <summary>
    ''' carregar_etiquetas replaces this table. navIncluir reads the selected row from it by index.
    ''' </summary>
    Dim tbEtiquetas As New DataTable

    Private Sub frmEtiquetasServidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not carregar_etiquetas() Then
            Me.Dispose()
        Else
            EtiquetasclientesBindingSource.DataSource = tbEtiquetas
        End If
    End Sub

    Public Function carregar_etiquetas() As Boolean
        Try
            exibir_aguardando()
            Dim WcWebVelmeRex As New webAdmLordaNor.AdmServiceNVSoapClient
            Try
                ' The endpoint is taken from wc_cnWebVelmerex instead of the client's configured
                ' address.
                WcWebVelmeRex.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWebVelmerex)
                tbEtiquetas = WcWebVelmeRex.webvelmerex_etiquetasclientes()
            Finally
                ' Abort tears down the channel in Finally, whether or not the call succeeded.
                WcWebVelmeRex.Abort()
            End Try
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        Finally
            fechar_aguardando()
        End Try
    End Function

    Private Sub navIncluir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navIncluir.LinkClicked

        If Not linha_valida(GridView2) Then Exit Sub
        If Not confirma("Incluir", "Deseja incluir etiqueta ?") Then Exit Sub

        Dim sqlIncluirEtiqueta As New Data.SqlClient.SqlCommand
        With sqlIncluirEtiqueta
            .Connection = cnLoja
            .CommandText = "insert into etiquetas (codigo,descricao,ativo,outras) values (@pcodigo,@pdescricao,@pativo,0)"
            .Parameters.Add("pcodigo", SqlDbType.Int)
            .Parameters.Add("pdescricao", SqlDbType.VarChar)
            .Parameters.Add("pativo", SqlDbType.Bit)

            ' The row index from wn_linhadev(GridView2) feeds both commands, so they use the same
            ' codigo.
            .Parameters("pcodigo").Value = tbEtiquetas.Rows(wn_linhadev(GridView2))("codigo")
            .Parameters("pdescricao").Value = tbEtiquetas.Rows(wn_linhadev(GridView2))("descricao")
        End With

        Dim sqlTipoEtiqueta As New Data.SqlClient.SqlCommand
        With sqlTipoEtiqueta
            .Connection = cnLoja
            ' This update has no WHERE clause, so it sets tipoetiqueta on every row of parametros.
            .CommandText = "update parametros set tipoetiqueta=@ptipoetiqueta"
            .Parameters.Add("ptipoetiqueta", SqlDbType.Int)
            .Parameters("ptipoetiqueta").Value = tbEtiquetas.Rows(wn_linhadev(GridView2))("codigo")
        End With

        Try
            abrir_cnSQL(cnLoja)

            ' For example, with 0 rows the label is inserted with ativo=True and becomes
            ' tipoetiqueta. With 3 rows it is inserted with ativo=False and parametros is left as
            ' it was.
            If My.Forms.frmSuporte.tbEtiquetas.Rows.Count = 0 Then
                sqlIncluirEtiqueta.Parameters("pativo").Value = True
                sqlIncluirEtiqueta.ExecuteNonQuery()
                sqlTipoEtiqueta.ExecuteNonQuery()
            Else
                sqlIncluirEtiqueta.Parameters("pativo").Value = False
                sqlIncluirEtiqueta.ExecuteNonQuery()
            End If

            fechar_cn(cnLoja)
            wl_confirma = True
            Me.Dispose()
        Catch ex As Exception
            ' On error the form stays open and wl_confirma is not set.
            erro_comum(Err.Description)
        End Try

    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub
End Class
End Namespace
