Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmDefeitoStatus
    ''' <summary>
    ''' Binds the status lookup to the "contato" table of frmDefeitos.ds and preselects the status
    ''' of the row that Rotinas.wn_linhadev picks from frmDefeitos.GridView1, so frmDefeitos must
    ''' already hold ds and tb1.
    ''' </summary>
    Private Sub frmDefeitoStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DefeitostatuscontatoBindingSource.DataSource = frmDefeitos.ds.Tables("contato")
        Dim tb1 As DataTable = frmDefeitos.tb1
        Dim dr1 As DataRow = tb1.Rows(Rotinas.wn_linhadev(frmDefeitos.GridView1))

        lblCliente.Text = dr1("nomecliente")
        LookUpEdit3.EditValue = dr1("cod_statuscontato")

        dr1 = Nothing
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Dim lRet As Boolean

        If Rotinas.confirma("Status", "Confirma alterações de Status ?") = False Then
            Exit Sub
        End If
        lRet = True
        Dim tb As New DataTable

        ' Access type "D" calls WebServiceLocal directly; any other value goes through the SOAP
        ' client, whose endpoint is set from wc_cnWeb. Both paths send the client register, the
        ' current defect code and the chosen status.
        If VariaveisPublicas.wc_tipoacesso = "D" Then
            Try
                Rotinas.exibir_aguardando()

                tb = WebServiceLocal.frmDefeitosLoja_StatusAnalise(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stDefeito.codigo, LookUpEdit3.EditValue)
            Catch ex As Exception
                ' A failure only clears lRet here; the user sees the message after the wait
                ' indicator closes.
                lRet = False
            Finally
                Rotinas.fechar_aguardando()
            End Try
        Else
            Dim servico As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                Rotinas.exibir_aguardando()

                servico = New webLordaNor.ServiceNVSoapClient
                servico.Endpoint.Address = New System.ServiceModel.EndpointAddress(VariaveisPublicas.wc_cnWeb)

                tb = servico.frmDefeitosLoja_StatusAnalise(VariaveisPublicas.wn_wregcliente, VariaveisPublicas.stDefeito.codigo, LookUpEdit3.EditValue)
            Catch ex As Exception
                lRet = False
            Finally
                ' Abort runs even after a failed call, so the channel is dropped either way.
                If servico IsNot Nothing Then servico.Abort()
                Rotinas.fechar_aguardando()
            End Try
        End If

        If lRet = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Exit Sub
        End If

        ' The first returned row carries a "vf" success flag and, when false, the "mensagem" text
        ' shown to the user.
        If tb.Rows(0)("vf") = False Then
            Rotinas.erro_comum(tb.Rows(0)("mensagem"))
            Exit Sub
        End If

        Dim tb1 As DataTable = frmDefeitos.tb1
        Dim dr1 As DataRow = tb1.Rows(Rotinas.wn_linhadev(frmDefeitos.GridView1))

        ' The grid row is found again and updated locally only after the server accepted the
        ' change.
        dr1("cod_statuscontato") = LookUpEdit3.EditValue

        ' AcceptChanges keeps the edit from counting as a pending change in tb1.
        dr1.AcceptChanges()

        dr1 = Nothing

        Me.Dispose()
    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
