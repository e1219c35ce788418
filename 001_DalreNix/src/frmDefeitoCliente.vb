' Shows one customer defect analysis, lets the user pick the customer and edit the defect
' description, then submits it to the server and offers a receipt. On load, the items for
' stDefeito.codigo are fetched into tb, either through WebServiceLocal or through a SOAP client.
' The form closes itself unless those items make up exactly one unit. The item's sale price
' becomes the credit value sent on save. Saving needs a chosen customer and a non-empty
' description. After a successful submission the selected row of frmDefeitos is updated in place,
' and printing reads that same row.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Net
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Namespace DalreNix
Public Class frmDefeitoCliente

    Private tb As DataTable
    ''' <summary>
    ''' Code of the customer confirmed in frmCadastroCliente. The value 0 means no customer has been
    ''' chosen yet, and saving is blocked.
    ''' </summary>
    Private wn_clienteescolhido As Integer
    ''' <summary>
    ''' Credit value taken from the item's precovenda in validar_estrutura_analise. It is sent to
    ''' the server, written to the grid row and printed on the receipt.
    ''' </summary>
    Private wn_valorcredito As Single

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' Adding &H200 to the window class style turns off the title-bar close button. The
            ' form is then left only through the save, cancel or failure paths that call Dispose.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

    Private Sub frmDefeitoCliente_Load(sender As Object, e As EventArgs) Handles Me.Load

        wn_clienteescolhido = 0

        ' carregar_itens has no declared return type, so its Boolean result comes back as Object
        ' and is converted here. The structure check runs only when loading worked, because it
        ' reads tb.
        If CBool(carregar_itens()) Then

            If Not validar_estrutura_analise() Then

                Call mensagem("Atenção!", "A Análise de Defeito deve conter um único produto.")
                Me.Dispose()

            End If
        Else
            erro_comum("Não foi possível acessar o banco de dados.")
            Me.Dispose()
        End If

    End Sub

    Public Function carregar_itens()

        Dim wl_retorno As Boolean = True

        exibir_aguardando()

        ' Access type "D" calls WebServiceLocal directly, and any other value goes through the
        ' SOAP client at the address in wc_cnWeb. An exception in either path yields False and
        ' leaves tb unassigned by this call.
        If wc_tipoacesso = "D" Then

            Try
                tb = WebServiceLocal.carregar_itens_defeito_servidor(wn_wregcliente, stDefeito.codigo)
            Catch ex As Exception
                wl_retorno = False
            End Try

        Else

            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                tb = ws.carregar_itens_defeito_servidor(wn_wregcliente, stDefeito.codigo)
            Catch ex As Exception
                wl_retorno = False
            Finally
                ' The client is aborted whether the call succeeded or threw, so no channel is left
                ' open afterwards.
                If ws IsNot Nothing Then ws.Abort()
            End Try

        End If

        fechar_aguardando()

        Return wl_retorno

    End Function

    Public Function validar_estrutura_analise() As Boolean

        Dim wl_retorno As Boolean = True

        Dim wn_y As Integer
        Dim wn_qtdeunidade As Integer = 0

        ' The analysis is valid only when the server returns one row whose qtde is 1. For example,
        ' one row with qtde 2 sums to 2 and fails, and two rows fail before any sum is taken.
        If tb.Rows.Count <> 1 Then

            wl_retorno = False

        Else

            For wn_y = 0 To (tb.Rows.Count() - 1)

                With tb.Rows(wn_y)

                    wn_qtdeunidade += .Item("qtde")

                End With
            Next

            If wn_qtdeunidade <> 1 Then
                wl_retorno = False
            End If

        End If

        If wl_retorno = True Then

            With tb.Rows(0)

                lblMarca.Text = .Item("descricao_marca")
                lblModelo.Text = .Item("descricao_modelo")
                lblCor.Text = .Item("cor_aux")
                lblTamanho.Text = .Item("descricao_tamanho")
                lblValor.Text = "R$ " & Format(.Item("precovenda"), "n2")
                ' The customer stays unset here. The label is replaced only when navCliente gets a
                ' confirmed choice.
                lblCliente.Text = "NÃO INFORMADO"
                txtMotivo.Text = stDefeito.motivo
                wn_valorcredito = .Item("precovenda")

            End With

        End If

        Return wl_retorno

    End Function

    Private Sub navSalvar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSalvar.LinkClicked


        ' Trimming first means a description made only of spaces counts as empty.
        txtMotivo.Text = Trim(txtMotivo.Text)

        If wn_clienteescolhido = 0 Then

            Call mensagem("Atenção!", "Escolha o cliente.")

        ElseIf txtMotivo.Text = "" Then

            Call mensagem("Atenção!", "Informe a descrição do defeito.")
            txtMotivo.Focus()

        Else

            '   efetivar defeito

            If efetivar_defeito() Then

                stConfirma.titulo = "Impressão Análise de Defeito"
                stConfirma.corpo = "Análise de Defeito efetuado com sucesso." & vbCrLf & _
                                    "Deseja imprimir comprovante do cliente ?"
                stConfirma.botao1 = "Impressão Direta"
                stConfirma.botao2 = "Exibir na Tela"
                stConfirma.botao3 = "Não Imprimir"
                stConfirma.enablebot1 = True

                frmConfirmaOpcoes.ShowDialog()

                ' Answer 1 prints directly and 2 previews on screen. Any other answer skips
                ' printing, but the defect is still marked confirmed and the form closed, because
                ' the submission already succeeded.
                Select Case stConfirma.retorno

                    Case 1

                        Call imprimir_comprovante_cliente(False)


                    Case 2

                        Call imprimir_comprovante_cliente(True)

                End Select


                stDefeito.confirma = True
                Me.Dispose()

            End If

        End If

    End Sub

    Private Sub navCliente_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCliente.LinkClicked


        ' stCliente is shared with frmCadastroCliente. These fields set its selection mode and
        ' clear any earlier result, so the confirma and codigo read below reflect only this
        ' dialog.
        stCliente.exibirseleciona = True
        stCliente.codpessoa = 1
        stCliente.cpf = ""
        stCliente.cnpj = ""
        stCliente.confirma = False
        stCliente.codigo = 0
        stCliente.clientesacola = False

        frmCadastroCliente.ShowDialog()

        If stCliente.confirma Then
            lblCliente.Text = stCliente.nome
            wn_clienteescolhido = stCliente.codigo
        End If

    End Sub

    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked
        Me.Dispose()
    End Sub

    Public Function efetivar_defeito() As Boolean

        ' Declining the prompt returns False before any server call, so the form stays open with
        ' its input intact.
        If Not confirma("Confirmar", "Pode efetivar Análise de Defeito ?") Then
            Return False
        End If

        Dim wl_cartacredito As Boolean = False

        If stDefeito.procedencia = 2 Then
            wl_cartacredito = True
        End If


        Dim wl_retorno As Boolean

        exibir_aguardando()

        If wc_tipoacesso = "D" Then

            Try
                wl_retorno = WebServiceLocal.efetivar_defeito_cliente( _
                wn_wregcliente, stDefeito.codigo, wn_clienteescolhido, txtMotivo.Text, wn_valorcredito _
                                                   )
            Catch ex As Exception
                wl_retorno = False
            End Try

        Else

            Dim ws As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                ws = New webLordaNor.ServiceNVSoapClient
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wl_retorno = ws.efetivar_defeito_cliente( _
                    wn_wregcliente, stDefeito.codigo, wn_clienteescolhido, txtMotivo.Text, wn_valorcredito _
                                                       )
            Catch ex As Exception
                wl_retorno = False
            Finally
                If ws IsNot Nothing Then ws.Abort()
            End Try

        End If

        fechar_aguardando()


        ' On failure no local data is changed, so the user can simply save again.
        If Not wl_retorno Then
            Call mensagem("Atenção ", "Não foi possível efetivar o envio. Verifique sua conexão com a internet e tente novamente.")
            Return False
        Else

            ' Updates the row currently selected in the frmDefeitos grid so it mirrors what the
            ' server stored. This relies on that selection being the row this form was opened for.
            ' AcceptChanges keeps the row from counting as a pending edit.
            With frmDefeitos.tb1.Rows(wn_linhadev(frmDefeitos.GridView1))
                .Item("analisecliente") = True
                .Item("codcliente") = wn_clienteescolhido
                .Item("cod_statusanalise") = 1
                .Item("cod_statuspagamento") = 1
                .Item("cod_statuscontato") = 1
                .Item("motivo") = txtMotivo.Text
                .Item("valorcredito") = wn_valorcredito
                .Item("nomecliente") = lblCliente.Text
                .AcceptChanges()
            End With

            Return True

        End If

    End Function

    Public Function imprimir_comprovante_cliente(wl_preview As Boolean) As Boolean

        Dim wc_nomecliente As String = lblCliente.Text
        ' The receipt text comes from the first row of the texto table in the frmDefeitos dataset.
        ' The issue date comes from the same selected grid row that was updated on save.
        Dim wc_texto As String = frmDefeitos.ds.Tables("texto").Rows(0).Item("texto")
        Dim wd_dtemissao As Date

        With frmDefeitos.tb1.Rows(wn_linhadev(frmDefeitos.GridView1))

            wd_dtemissao = .Item("dtemissao")

        End With

        Dim ds As New DataSet

        ds = popular_analise_defeito(stDefeito.codigo, _
                                     wd_dtemissao, _
                                     wc_nomecliente, _
                                     wn_valorcredito, _
                                     wc_texto, _
                                     tb)

        ' A dataset without tables from popular_analise_defeito means there is nothing to print,
        ' and this is reported as False.
        If ds.Tables.Count = 0 Then

            Return False

        End If

        ' The number shown on the receipt is produced from the defect code by cripto_numero.
        Dim wc_numdefeito As String = cripto_numero(stDefeito.codigo)

        imprimir_analise_defeito(wl_preview, wc_numdefeito, ds)


        Return True

    End Function

End Class
End Namespace
