' Lets the user permanently delete the current client's data, but only after the server reports no
' blocking records. On load, carrega_bloqueios_exclusao queries the server; if it returns False,
' the form disposes itself. The confirm button stays disabled until rLGPD is checked. Confirming
' asks once more, then sends a deletion request tagged with the client's CPF or CNPJ. Both server
' calls use the local service object when wc_tipoacesso is "D" and otherwise a SOAP client pointed
' at wc_cnWeb.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmClientesExclusaoLGPD
    Private Sub frmClientesExclusaoLGPD_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Starts unchecked so confirmation always needs an explicit tick on every opening.
        rLGPD.Checked = False
        cmdConfirma.Enabled = False

        ' A failed or blocked check closes the form before the user can request deletion.
        If Me.carrega_bloqueios_exclusao() = False Then Me.Dispose()

    End Sub

    ''' <summary>
    ''' Returns True only when the server's first row has defeito, sacola and crediario all False;
    ''' any failure shows a message and returns False.
    ''' </summary>
    Public Function carrega_bloqueios_exclusao() As Boolean

        Dim dt As New DataTable

        Try
            exibir_aguardando()

            Dim vOK As Boolean = True

            If wc_tipoacesso = "D" Then
                Try
                    dt = WebServiceLocal.cliente_bloqueio_exclusao_LGPD(wn_wregcliente, stCliente.codigo)
                Catch ex As Exception
                    vOK = False
                End Try
            Else
                Try
                    Using ws As New webLordaNor.ServiceNVSoapClient
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                        dt = ws.cliente_bloqueio_exclusao_LGPD(wn_wregcliente, stCliente.codigo)
                    End Using
                Catch ex As Exception
                    vOK = False
                End Try
            End If

            ' Closes the waiting indicator before any message is shown; the outer Catch closes it
            ' too.
            fechar_aguardando()

            If vOK = False Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' A table with no columns means the service returned nothing usable, so it is treated
            ' as a database failure.
            If dt.Columns.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            If dt.Rows.Count = 0 Then
                erro_comum("Não foi possível acessar detalhes do cadastro.")
                Return False
            End If

            With dt.Rows(0)

                ' Blocking flags are checked in order: crediario, then defeito, then sacola. Only
                ' the first one set is reported, so defeito=True with sacola=True shows just the
                ' defeito message.
                If .Item("defeito") = False And .Item("sacola") = False And .Item("crediario") = False Then

                    Return True

                Else

                    If .Item("crediario") = True Then
                        mensagem("Atenção!", "Cliente possui contrato de crediário e não pode ter os dados excluídos!")
                        Return False
                    End If

                End If

                If .Item("defeito") = True Then
                    mensagem("Atenção!", "Cliente possui análise de defeitos em andamento e não pode ter os dados excluídos!")
                    Return False
                End If

                If .Item("sacola") = True Then
                    mensagem("Atenção!", "Cliente possui sacola de produtos em andamento e não pode ter os dados excluídos!")
                    Return False
                End If

            End With

            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Keeps cmdConfirma enabled exactly while rLGPD is checked.
    ''' </summary>
    Private Sub rLGPD_CheckedChanged(sender As Object, e As EventArgs) Handles rLGPD.CheckedChanged

        If rLGPD.Checked = True Then
            cmdConfirma.Enabled = True
        Else
            cmdConfirma.Enabled = False
        End If

    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        If confirma("Excluir", "Confirma a exclusão definitiva dos dados do cliente ?") = False Then Exit Sub

        Dim dt As New DataTable
        Dim vOK As Boolean = True
        Dim vMotivo As String = ""

        ' When optPessoa is 1 the reason is built from the CPF, otherwise from the CNPJ. For
        ' example, CPF text X gives "X - EXCLUSÃO LGPD".
        If frmCadastroCliente.optPessoa.EditValue = 1 Then
            vMotivo = frmCadastroCliente.txtCPF.Text + " - EXCLUSÃO LGPD"
        Else
            vMotivo = frmCadastroCliente.txtCNPJ.Text + " - EXCLUSÃO LGPD"
        End If

        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()
                dt = WebServiceLocal.excluir_cliente_LGPD(wn_wregcliente, stCliente.codigo, vMotivo)
            Catch ex As Exception
                vOK = False
            Finally
                ' Finally closes the waiting indicator whether or not the call throws.
                fechar_aguardando()
            End Try
        Else
            Try
                exibir_aguardando()
                Using ws As New webLordaNor.ServiceNVSoapClient
                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                    dt = ws.excluir_cliente_LGPD(wn_wregcliente, stCliente.codigo, vMotivo)
                End Using
            Catch ex As Exception
                vOK = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If vOK = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The server reports a refusal through the first row's vf flag and explains it in
        ' mensagem.
        If dt.Rows(0).Item("vf") = False Then
            erro_comum(dt.Rows(0).Item("mensagem"))
            Exit Sub
        End If

        mensagem("Exclusão", "Cadastro excluído definitivamente do banco de dados.")
        ' Sets confirmaLGPD on stCliente only after a successful deletion, before the form is
        ' disposed.
        stCliente.confirmaLGPD = True
        Me.Dispose()

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
