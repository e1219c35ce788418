' Looks up employees by part of their name and returns the chosen one to the caller through
' stFuncionario. The search goes to WebServiceLocal or to a SOAP client aimed at wc_cnWeb,
' depending on wc_tipoacesso. The resulting DataTable is kept in tb and bound to GridControl1.
' Selecting a row copies its fields into stFuncionario, sets confirma and disposes the form, while
' leaving only disposes it.
Imports System.ServiceModel
Imports DevExpress.XtraNavBar

Namespace DalreNix
Public Class frmBuscaFuncionarioRede
    ''' <summary>
    ''' Shared by the search and the selection handler, which reads the picked row from this table.
    ''' </summary>
    Dim tb As New DataTable
    Private Sub frmBuscaFuncionarioRede_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
        DsFuncionarios.func_cadastro.Rows.Clear()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        filtrar_parte_nome_funcionario()
    End Sub

    Private Sub TextEdit1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            filtrar_parte_nome_funcionario()
        End If
    End Sub

    Public Function filtrar_parte_nome_funcionario()
        ' Blank input returns False silently, while one character gets a warning.
        If Trim(TextEdit1.Text) = "" Then Return False
        TextEdit1.Text = Trim(TextEdit1.Text)
        If Len(TextEdit1.Text) < 2 Then
            Call mensagem("Atenção!", "Informe pelo menos 2 caracteres de parte do nome do Funcionário.")
            Return False
        End If
        Dim tudocerto = True

        Call exibir_aguardando()
        ' "D" uses the local service, and any other value goes online.
        If wc_tipoacesso = "D" Then
            ' localmente.
            Try
                tb = WebServiceLocal.buscar_funcionario(wn_wregcliente, TextEdit1.Text)
            Catch ex As Exception
                tudocerto = False
            End Try
        Else
            ' online.
            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient()
                ws.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                tb = ws.buscar_funcionario(wn_wregcliente, TextEdit1.Text)
            Catch ex As Exception
                tudocerto = False
            Finally
                ' Abort runs on success and on failure alike, so no client stays open.
                If ws IsNot Nothing Then ws.Abort()
            End Try
        End If
        Call fechar_aguardando()
        If tudocerto = False Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        ' A table without columns counts as a failed access, but one with columns and no rows is
        ' bound as an empty result.
        If tb.Columns.Count = 0 Then
            Call erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        GridControl1.DataSource = tb
        Return True
    End Function


    Private Sub navSelecionar_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSelecionar.LinkClicked
        If linha_valida(GridView1) = False Then Exit Sub
        ' The grid row is turned into an index into tb through wn_linhadev.
        Dim row = tb.Rows(wn_linhadev(GridView1))
        stFuncionario.confirma = True
        stFuncionario.codigo = row("codigo")
        stFuncionario.nome = row("nome")
        stFuncionario.descricao = row("descricao")
        stFuncionario.optBloqueioVM = row("optBloqueioVM")
        stFuncionario.VMlimite = row("VMlimite")
        row = Nothing
        Me.Dispose()
    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles navSair.LinkClicked
        Me.Dispose()
    End Sub

End Class
End Namespace
