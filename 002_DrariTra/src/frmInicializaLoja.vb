' A store-initialization form that takes a store sigla and a license number, checks the sigla
' against a local or remote SOAP service, and checks the license on the remote SOAP service.
' SimpleButton1_Click runs every check in order and stops at the first failure. On success it
' confirms the license on the server with grava_servidor, then rewrites the local controle and
' loja tables with grava_local inside one transaction. The lookup results are kept in the tb and
' tbLicenca fields. wl_confirma is set to True only on the success path.
Imports DevExpress.Utils
Imports System.ServiceModel
Imports System.Data
Imports System.Data.SqlClient

Public Class frmInicializaLoja
    ''' <summary>
    ''' Holds the store row from verificar_sigla_ok; only row 0 is read, and later steps take client
    ''' code, store code and store details from it.
    ''' </summary>
    Private tb As DataTable
    ''' <summary>
    ''' Holds the license row from the remote lookup; it is compared field by field against tb row
    ''' 0.
    ''' </summary>
    Private tbLicenca As DataTable

    Private Sub frmInicializaLoja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Text = ""
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Trimming first means input made only of spaces fails the empty checks below.
        TextEdit1.Text = Trim(TextEdit1.Text)
        TextEdit2.Text = Trim(TextEdit2.Text)

        If TextEdit1.Text = "" Then
            Call mensagem("Atenção!", "Informe a Sigla da Loja.")
            TextEdit1.Focus()
            Exit Sub
        End If

        If TextEdit2.Text = "" Then
            Call mensagem("Atenção!", "Informe o número da Licença.")
            TextEdit2.Focus()
            Exit Sub
        End If

        ' The format check runs before any network call, so an invalid number never reaches a
        ' service.
        If Not Valida_licenca(TextEdit2.Text) Then
            Call mensagem("Atenção!", "Número de Licença inválido.")
            TextEdit2.Focus()
            Exit Sub
        End If

        'Se passou por todas, verifica se sigla existe
        Try
            ' With access type "D" the local service answers. Any other type goes through the SOAP
            ' client at wc_cnWebVelmerex.
            If wc_tipoacesso = "D" Then
                tb = webServiceLocal.verificar_sigla_ok(TextEdit1.Text)
            Else
                exibir_aguardando()
                Dim xNVS As New webAdmLordaNor.AdmServiceNVSoapClient()
                xNVS.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
                ' The remote call takes a second argument, the client registration value plus a
                ' fixed constant, which the local call does not take.
                tb = xNVS.verificar_sigla_ok(wn_registrocliente + 1357924, TextEdit1.Text)
                fechar_aguardando()
            End If
        Catch ex As Exception
            ' The wait indicator is closed here as well, so a failed call does not leave it
            ' showing.
            fechar_aguardando()
            Call erro_comum(Err.Description)
            Exit Sub
        End Try

        ' An empty result means the sigla is unknown, and tb.Rows(0) below is never reached.
        If tb.Rows.Count = 0 Then
            Call mensagem("Atenção!", "Sigla não encontrada.")
            Exit Sub
        End If

        If tb.Rows(0).Item("ativo") = False Then
            Call mensagem("Atenção!", "Esta loja está inativa. Não pode ser utilizada.")
            Exit Sub
        End If

        'Verifica a validade da licença
        Try
            ' License lookup always uses the remote SOAP client, whatever wc_tipoacesso holds.
            exibir_aguardando()
            Dim xnvs As New webAdmLordaNor.AdmServiceNVSoapClient()
            xnvs.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            tbLicenca = xnvs.webvelmerex_verifica_licenca_disponivel_loja(TextEdit2.Text)
            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            Call erro_comum(Err.Description)
            Exit Sub
        End Try

        With tbLicenca
            If .Rows.Count = 0 Then
                Call mensagem("Atenção!", "A Licença informada não está cadastrada.")
                Exit Sub
            End If

            With .Rows(0)
                ' The license must belong to the same client as the store found by the sigla.
                If .Item("cod_cliente") <> tb.Rows(0).Item("codigocliente") Then
                    Call mensagem("Atenção!", "Esta Licença não pertence a este cliente.")
                    Exit Sub
                End If

                ' Only license type 2 is accepted.
                If .Item("cod_tipo") <> 2 Then
                    Call mensagem("Atenção!", "Esta Licença não é do tipo correto para Inicialização de Loja.")
                    Exit Sub
                End If

                ' A codigoloja of zero skips the store match, so such a license fits any store of
                ' the client; a nonzero value must equal the store's codigo.
                If .Item("codigoloja") <> 0 Then
                    If .Item("codigoloja") <> tb.Rows(0).Item("codigo") Then
                        Call mensagem("Atenção!", "Esta Licença não pertence a esta Loja.")
                        Exit Sub
                    End If
                End If

                ' A license already marked emuso is refused, so each license initializes one
                ' store.
                If .Item("emuso") = True Then
                    Call mensagem("Atenção!", "Esta Licença já foi utilizada. Não pode ser utilizada novamente.")
                    Exit Sub
                End If

            End With
        End With

        'Se passou por todas, confirma a inicialização
        With tb.Rows(0)
            ' Cancelling here leaves both server and local data untouched.
            If Not confirma("Inicialização", "Confirma inicialização da loja " & .Item("fantasia") & " ?") Then
                Exit Sub
            End If

            'Atualiza no servidor
            If Not grava_servidor(TextEdit2.Text) Then
                Exit Sub
            End If

            'Atualiza na Loja
            If Not grava_local(.Item("codigocliente"), .Item("codigo"), .Item("siglaloja"), .Item("nomeetiqueta"), .Item("fantasia"), .Item("razao"), TextEdit2.Text, .Item("desconto"), .Item("descontovm"), .Item("prefixo_parcelamento")) Then
                Exit Sub
            End If

            Call mensagem("Inicialização", "Loja " & .Item("fantasia") & " inicializada com sucesso!")

            ' The cancel button closes without setting this flag, so it stays True only after a
            ' full initialization.
            wl_confirma = True

            Me.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Returns the Boolean from webvelmerex_confirma_licenca_loja, or False when the call throws,
    ''' because the result starts as False and the Catch exits early.
    ''' </summary>
    Function grava_servidor(wc_nlicenca As String) As Boolean
        grava_servidor = False
        Try
            exibir_aguardando()

            Dim xnvs As New webAdmLordaNor.AdmServiceNVSoapClient()
            xnvs.Endpoint.Address = New EndpointAddress(wc_cnWebVelmerex)
            ' Only the license number is sent; the first and third arguments are empty strings.
            grava_servidor = xnvs.webvelmerex_confirma_licenca_loja("", wc_nlicenca, "")

            fechar_aguardando()
        Catch ex As Exception
            fechar_aguardando()
            Call erro_comum(Err.Description)
            Exit Function
        End Try
    End Function

    Function grava_local(wn_codigocliente As Integer, wn_codigoloja As Integer, wc_siglaloja As String, wc_nomeetiqueta As String,
                         wc_fantasia As String, wc_razao As String, wc_licenca As String, wn_desconto As Single, wn_descontovm As Single, wc_prefixo_parcelamento As String) As Boolean
        ' Stays False on every exit except a committed transaction.
        grava_local = False

        Dim tran As SqlTransaction

        Dim cmdInserirControle As New SqlCommand
        cmdInserirControle.Connection = cnLoja
        cmdInserirControle.CommandText = "insert into controle (codigocliente,codigoloja,nlicenca) values (@pcodigocliente,@pcodigoloja,@pnlicenca)"

        cmdInserirControle.Parameters.Add("pcodigocliente", SqlDbType.Int)
        cmdInserirControle.Parameters.Add("pcodigoloja", SqlDbType.Int)
        cmdInserirControle.Parameters.Add("pnlicenca", SqlDbType.VarChar)

        cmdInserirControle.Parameters("pcodigocliente").Value = wn_codigocliente
        cmdInserirControle.Parameters("pcodigoloja").Value = wn_codigoloja
        cmdInserirControle.Parameters("pnlicenca").Value = wc_licenca

        Dim cmdInserirLoja As New SqlCommand
        cmdInserirLoja.Connection = cnLoja
        cmdInserirLoja.CommandText = "insert into loja (siglaloja,nomeetiqueta,fantasia,razao,desconto,titulo_pedido,subtitulo_pedido,vias_pedido,banca_autorizacao,descontovm,prefixo_parcelamento) values (@psiglaloja,@pnomeetiqueta,@pfantasia,@prazao,@pdesconto,@ptitulo_pedido,@psubtitulo_pedido,@pvias_pedido,@pbanca_autorizacao,@pdescontovm,@pprefixo_parcelamento)"

        cmdInserirLoja.Parameters.Add("psiglaloja", SqlDbType.VarChar)
        cmdInserirLoja.Parameters.Add("pnomeetiqueta", SqlDbType.VarChar)
        cmdInserirLoja.Parameters.Add("pfantasia", SqlDbType.VarChar)
        cmdInserirLoja.Parameters.Add("prazao", SqlDbType.VarChar)
        ' Declared VarChar, not numeric, because it receives criptografa output instead of the raw
        ' discount.
        cmdInserirLoja.Parameters.Add("pdesconto", SqlDbType.VarChar)
        cmdInserirLoja.Parameters.Add("ptitulo_pedido", SqlDbType.VarChar)
        cmdInserirLoja.Parameters.Add("psubtitulo_pedido", SqlDbType.VarChar)
        cmdInserirLoja.Parameters.Add("pvias_pedido", SqlDbType.Int)
        cmdInserirLoja.Parameters.Add("pbanca_autorizacao", SqlDbType.VarChar)
        ' Unlike desconto, descontovm is stored as a plain Decimal and is not passed through
        ' criptografa.
        cmdInserirLoja.Parameters.Add("pdescontovm", SqlDbType.Decimal)
        cmdInserirLoja.Parameters.Add("pprefixo_parcelamento", SqlDbType.VarChar)

        cmdInserirLoja.Parameters("psiglaloja").Value = wc_siglaloja
        cmdInserirLoja.Parameters("pnomeetiqueta").Value = wc_nomeetiqueta
        cmdInserirLoja.Parameters("pfantasia").Value = wc_fantasia
        cmdInserirLoja.Parameters("prazao").Value = wc_razao
        ' The discount is formatted with "n2" before encryption, e.g. 5 gives "5.00" in an en-US
        ' culture. The second argument comes from the store code, so the stored text differs
        ' between stores.
        cmdInserirLoja.Parameters("pdesconto").Value = criptografa(Format(wn_desconto, "n2"), strzeron(wn_codigoloja, 4))
        ' The order title starts as the label name, and the subtitle and copy count get fixed
        ' defaults.
        cmdInserirLoja.Parameters("ptitulo_pedido").Value = wc_nomeetiqueta
        cmdInserirLoja.Parameters("psubtitulo_pedido").Value = "Cliente"
        cmdInserirLoja.Parameters("pvias_pedido").Value = 2
        ' banca_autorizacao is always stored as "S", passed through criptografa with the same
        ' store-based second argument.
        cmdInserirLoja.Parameters("pbanca_autorizacao").Value = criptografa("S", strzeron(wn_codigoloja, 4))
        cmdInserirLoja.Parameters("pdescontovm").Value = wn_descontovm
        cmdInserirLoja.Parameters("pprefixo_parcelamento").Value = wc_prefixo_parcelamento

        Dim cmdDeleteControle As New SqlCommand
        cmdDeleteControle.Connection = cnLoja
        cmdDeleteControle.CommandText = "delete from controle"

        Dim cmdDeleteLoja As New SqlCommand
        cmdDeleteLoja.Connection = cnLoja
        cmdDeleteLoja.CommandText = "delete from loja"

        Try
            ' If opening the connection fails, the error is reported and False is returned before
            ' any transaction exists.
            Call abrir_cnLoja()
        Catch ex As Exception
            Call erro_comum_local(Err.Description)
            Exit Function
        End Try

        ' All four commands must be bound to the transaction before they run on the connection.
        tran = cnLoja.BeginTransaction
        cmdInserirControle.Transaction = tran
        cmdInserirLoja.Transaction = tran
        cmdDeleteControle.Transaction = tran
        cmdDeleteLoja.Transaction = tran

        Try
            ' Both tables are emptied before the inserts, so after commit each holds only the
            ' newly inserted store and license rows.
            cmdDeleteControle.ExecuteNonQuery()
            cmdDeleteLoja.ExecuteNonQuery()
            cmdInserirControle.ExecuteNonQuery()
            cmdInserirLoja.ExecuteNonQuery()
            tran.Commit()
            grava_local = True
        Catch ex As Exception
            ' Any failing statement rolls back the deletes too, leaving the earlier local rows in
            ' place.
            tran.Rollback()
            Call erro_comum_local(Err.Description)
            Exit Function
        End Try
    End Function

    Private Sub TextEdit2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextEdit2.KeyPress
        ' Setting Handled to True drops the keystroke, so the helper's return value decides which
        ' keys reach the license field.
        e.Handled = so_numeros_dev(e, TextEdit2)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
