' Lists the current store's active users and lets the operator open the password dialog for a
' selected one. On load, two local tables are filled through RotinasDados and bound to the form's
' binding sources, and the form is disposed if loading fails. The password link checks the user's
' type and the operator's permission, then asks a web service whether the user still exists before
' showing frmSenha.
Namespace DalreNix
Public Class frmUsuarios
    Public tbUsuario As New DataTable
    Dim tbUsuarioTipo As New DataTable

   Private Sub frmUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      If Not carrega_tabelas_locais() Then
         Me.Dispose()
      End If
   End Sub
    ''' <summary>
    ''' Returns False when either table comes back empty or a query throws, and the Load handler
    ''' then disposes the form.
    ''' </summary>
    Public Function carrega_tabelas_locais() As Boolean
        tbUsuario.Rows.Clear()
        tbUsuarioTipo.Rows.Clear()
        Try
            exibir_aguardando()
            ' Keeps users with both active flags set, drops type 30, and includes users of the
            ' current store as well as those with cod_loja 0.
            tbUsuario = RotinasDados.carrega_cadastro_query_int("SELECT * FROM usuario WHERE ativo=1 AND ativoloja=1 AND cod_tipo<>30 AND (cod_loja=@pvalor or cod_loja=0) ORDER BY descricao", stLoja.codigo)
            tbUsuarioTipo = RotinasDados.carrega_cadastro_padrao("usuario_tipo", "codigo", "")
            fechar_aguardando()
            If tb_Vazia(tbUsuario) Or tb_Vazia(tbUsuarioTipo) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            UsuarioBindingSource.DataSource = tbUsuario
            UsuariotipoBindingSource.DataSource = tbUsuarioTipo
            Return True
        Catch ex As Exception
            ' Closes the wait indicator here too, so it does not stay open after a failure.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

   Private Sub navAlterarSenha_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navAlterarSenha.LinkClicked
      If Not linha_valida(GridView1) Then Exit Sub
      With tbUsuario.Rows(wn_linhadev(GridView1))
         ' Types below 50 are refused outright. For other types, an operator whose own type is
         ' above 50 may change only their own password: an operator of type 60 is stopped on
         ' another user's row, while type 50 is not.
         If .Item("cod_tipo") < 50 Then
            mensagem("Senha", "A senha deste usuário só pode ser alterada na RETAGUARDA.")
         Else
            If stUsuario.codigo <> .Item("codigo") Then
               If stUsuario.cod_tipo > 50 Then
                  mensagem("Senha", "O usuário " & stUsuario.descricao & " só pode alterar a própria senha.")
                  Exit Sub
               End If
            End If
            Dim bVerificarExcluido As Boolean = True
            Dim bConexao As Boolean = True
            exibir_aguardando()
            ' When wc_tipoacesso is "D", WebServiceLocal is used. Any other value builds a SOAP
            ' client aimed at wc_cnWeb.
            If wc_tipoacesso = "D" Then
                  Try
                     bVerificarExcluido = WebServiceLocal.verificar_usuario_existe(wn_wregcliente, CInt(.Item("codigo")))
                  Catch ex As Exception
                     bConexao = False
                  End Try
            Else
                  Dim wbLordaNor As webLordaNor.ServiceNVSoapClient = Nothing
                  Try
                     wbLordaNor = New webLordaNor.ServiceNVSoapClient
                     wbLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                     bVerificarExcluido = wbLordaNor.verificar_usuario_existe(wn_wregcliente, CInt(.Item("codigo")))
                     wbLordaNor.Close()
                  Catch ex As Exception
                     ' Abort rather than Close, because a faulted WCF channel cannot be closed
                     ' normally.
                     If wbLordaNor IsNot Nothing Then wbLordaNor.Abort()
                     bConexao = False
                  End Try
            End If
            fechar_aguardando()
            ' Checked before the existence result, since bVerificarExcluido stays True when the
            ' call fails.
            If Not bConexao Then
               erro_comum("Não foi possível acessar o banco de dados.")
               Exit Sub
            End If
            If Not bVerificarExcluido Then
               mensagem("Atenção!", "Este usuário foi excluído da RETAGUARDA.")
               Exit Sub
            End If

            ' Clears trocainicial before frmSenha opens.
            stUsuario.trocainicial = False
            frmSenha.ShowDialog()
         End If
      End With
   End Sub

   Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
      Me.Dispose()
   End Sub
End Class
End Namespace
