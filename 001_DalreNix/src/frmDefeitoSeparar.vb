' Loads the items of the current defect record into an editable grid and, on save, sends the
' edited table to a server to record a defect outbound movement. Both the load and the send branch
' on wc_tipoacesso: "D" calls WebServiceLocal directly, and any other value builds a SOAP client
' pointed at wc_cnWeb and aborts it afterwards. The table tb is filled at load and copied at save.
' stDefeito supplies the keys, and its confirma flag is set only after a successful send.
Imports System.Data.SqlClient
Imports System.ServiceModel
Namespace DalreNix
Public Class frmDefeitoSeparar
    Private tb As DataTable
    ''' <summary>
    ''' Or-ed into the window class style in CreateParams so the form's close button is disabled,
    ''' leaving the Salvar and Cancelar links as the ways to close it.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = 512
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp

        End Get
    End Property
    Private Sub frmDefeitoSeparar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the load fails, the form disposes itself before anything is bound.
        If carregar_itens() Then
            DefeitoincluirBindingSource.DataSource = tb
        Else
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Returns True unless the remote call throws. Exceptions are swallowed, so on failure tb keeps
    ''' its earlier value.
    ''' </summary>
    Public Function carregar_itens()
        Dim vl As Boolean = True
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                tb = WebServiceLocal.carregar_itens_defeito_servidor(wn_wregcliente, stDefeito.codigo)
            Catch ex As Exception
                vl = False
            End Try
        Else
            Try
                Dim ws As New webLordaNor.ServiceNVSoapClient
                Try
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    tb = ws.carregar_itens_defeito_servidor(wn_wregcliente, stDefeito.codigo)
                Finally
                    ' Abort in Finally tears the channel down whether the call succeeded or threw.
                    ws.Abort()
                End Try
            Catch ex As Exception
                vl = False
            End Try
        End If
        fechar_aguardando()
        Return vl
    End Function
    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked
        ' Commits any pending grid edit into tb before efetivar_defeito copies it.
        DefeitoincluirBindingSource.EndEdit()
        If efetivar_defeito() = True Then
            ' confirma is set only when the send succeeds. Cancelling or failing leaves it
            ' untouched.
            stDefeito.confirma = True
            Me.Dispose()
        End If
    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub
    Public Function efetivar_defeito() As Boolean
        Dim vl As Boolean
        Dim resp_local As Boolean = True
        If confirma("Confirmar", "Pode efetivar o Envio de Defeitos ?") = False Then
            Return False
        End If
        Dim nreg As Integer = tb.Rows.Count - 1
        Dim tb_defeito As New DataTable("defeito")
        ' Sends a copy so the payload is detached from the bound table.
        tb_defeito = tb.Copy
        Dim reimportar As Boolean = False
        ' A procedencia of 2 marks the send as a reimport for the server.
        If stDefeito.procedencia = 2 Then
            reimportar = True
        End If
        ' Only operacao "S" sends anything. For any other value vl stays False, so the failure
        ' message is shown and False is returned.
        Select Case stDefeito.operacao
            Case "S"
                exibir_aguardando()
                If wc_tipoacesso = "D" Then
                    Try
                        vl = WebServiceLocal.efetivar_saida_defeito_servidor(wn_wregcliente, stDefeito.codigo, stLoja.codigo,
                                                                               stUsuario.codigo, resp_local, reimportar, tb_defeito,
                                                                               stLoja.LojaMovEstoque)
                    Catch ex As Exception
                        vl = False
                    End Try
                Else
                    Try
                        Dim ws As New webLordaNor.ServiceNVSoapClient
                        Try
                            ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                            vl = ws.efetivar_saida_defeito_servidor(wn_wregcliente, stDefeito.codigo, stLoja.codigo,
                                                                                   stUsuario.codigo, resp_local, reimportar, tb_defeito,
                                                                                   stLoja.LojaMovEstoque)
                        Finally
                            ws.Abort()
                        End Try
                    Catch ex As Exception
                        vl = False
                    End Try
                End If
                fechar_aguardando()
        End Select

        If vl = False Then
            mensagem("Atenção ", "Não foi possível efetivar o envio. Verifique sua conexão com a internet e tente novamente.")
            Return False
        Else
            mensagem("Defeito", "Envio de Defeito efetuado com sucesso.")
            Return True
        End If
    End Function
End Class
End Namespace
