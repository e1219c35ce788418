' Lists the received invoice headers for the current store and lets the user correct the number,
' value and issue date of an invoice that has not been posted. On load the store's receiving type
' is checked, then carrega_dataset fills tbCabecalho and binds it to the grid. Correcting a row
' passes its fields to frmReceberDetalhes through the shared stRecebimento structure. Only when
' that dialog sets confirma does corrigir_cabecalho send the change to the server, and the grid
' row is updated only after the server accepts it. Any failed load step disposes the form.
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmCorrigirNotaRecebimento
    ''' <summary>
    ''' Shared by loading, the grid binding and the correction handler; rows are fetched by the
    ''' index wn_linhadev returns for GridView1.
    ''' </summary>
    Dim tbCabecalho As New DataTable
    Private Sub frmCorrigirNotaRecebimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wc_tipoReceb As String = ""

        ' An empty result closes the form silently, while any value other than "N" or "S" shows a
        ' warning first.
        wc_tipoReceb = retorna_tipo_recebimentocompleto()

        If wc_tipoReceb = "" Then
            Dispose()
            Exit Sub
        End If

        If wc_tipoReceb <> "N" And wc_tipoReceb <> "S" Then
            mensagem("Atenção!", "Opção inválida para o tipo de recebimento configurado para a loja.")
            Dispose()
            Exit Sub
        End If

        ' carrega_dataset reports its own errors, so a False result only needs the form closed
        ' here.
        If carrega_dataset() = False Then
            Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the service call succeeds and the returned table has at least one
    ''' column. A table with columns but no rows still binds and returns True.
    ''' </summary>
    Function carrega_dataset() As Boolean

        tbCabecalho.Rows.Clear()

        Try
            exibir_aguardando()

            Dim wb_retornows As Boolean = True

            ' "D" goes through WebServiceLocal, and any other value builds a SOAP client aimed at
            ' wc_cnWeb.
            If wc_tipoacesso = "D" Then
                Try
                    tbCabecalho = WebServiceLocal.dsPagar_CorrigirCabecalho(wn_wregcliente, stLoja.codigo)
                Catch ex As Exception
                    wb_retornows = False
                End Try
            Else
                Dim WebServiceNV As webLordaNor.ServiceNVSoapClient = Nothing
                Try
                    WebServiceNV = New webLordaNor.ServiceNVSoapClient
                    WebServiceNV.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    tbCabecalho = WebServiceNV.dsPagar_CorrigirCabecalho(wn_wregcliente, stLoja.codigo)
                    WebServiceNV.Close()

                Catch ex As Exception
                    ' Abort is used instead of Close because closing a faulted WCF channel would
                    ' throw again.
                    If WebServiceNV IsNot Nothing Then WebServiceNV.Abort()
                    wb_retornows = False
                End Try
            End If

            fechar_aguardando()

            If wb_retornows = False Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            ' An empty schema is treated the same as a failed call.
            If tbCabecalho.Columns.Count = 0 Then
                erro_comum("Não foi possível acessar o banco de dados.")
                Return False
            End If

            Me.CorrigircabecalhoBindingSource.DataSource = tbCabecalho

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub navCorrigir_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCorrigir.LinkClicked
        If linha_valida(GridView1) = False Then
            Exit Sub
        End If

        Dim drNota As DataRow

        drNota = tbCabecalho.Rows.Item(wn_linhadev(GridView1))

        ' Invoices already posted to accounts payable are locked against correction.
        If drNota("lancado") = True Then
            mensagem("Atenção!", "Esta nota já foi utilizada para lançamento de CONTAS À PAGAR. Não pode ser alterada.")
            Exit Sub
        End If

        ' The code is kept before the dialog opens because drNota is released and fetched again
        ' afterwards.
        Dim wn_codigonota As Integer = drNota("codigo")

        ' Reset so that a dialog closed without confirming leaves it False and the correction
        ' stops.
        stRecebimento.confirma = False
        stRecebimento.tituloformulario = "Alterar Nota"
        stRecebimento.perguntaformulario = "Confirma alteração da nota ?"
        stRecebimento.labelfornecedor = drNota("fantasia")
        stRecebimento.labelpedido = drNota("codigopedido")
        stRecebimento.numeronota = drNota("numeronf")
        stRecebimento.valornota = drNota("valornf")
        stRecebimento.emissaonota = drNota("emissaonf")
        stRecebimento.nomeform = Me.Name

        frmReceberDetalhes.ShowDialog()

        If stRecebimento.confirma = False Then
            Exit Sub
        End If

        drNota = Nothing

        If corrigir_cabecalho(wn_codigonota, stRecebimento.numeronota, stRecebimento.valornota, stRecebimento.emissaonota) = False Then
            Exit Sub
        End If

        ' After the server succeeds, the row is fetched again at the current grid position and
        ' updated locally. AcceptChanges then leaves it unmarked as modified.
        drNota = tbCabecalho.Rows.Item(wn_linhadev(GridView1))

        drNota.Item("numeronf") = stRecebimento.numeronota
        drNota.Item("valornf") = stRecebimento.valornota
        drNota.Item("emissaonf") = stRecebimento.emissaonota

        drNota.AcceptChanges()
        drNota = Nothing
    End Sub

    ''' <summary>
    ''' A transport failure and a False reply from the server both show the same message and return
    ''' False.
    ''' </summary>
    Function corrigir_cabecalho(wn_codigonota As Integer, wn_numeronf As Integer, wn_valornf As Single, wd_emissaonf As Date) As Boolean
        Dim wb_retornows As Boolean = True
        Dim wb_resposta As Boolean = False

        ' Uses the same transport choice as carrega_dataset, and Finally closes the wait indicator
        ' on both paths.
        If wc_tipoacesso = "D" Then
            Try
                exibir_aguardando()

                wb_resposta = WebServiceLocal.frmCorrigirNotaRecebimento_Corrigir(wn_wregcliente, wn_codigonota, wn_numeronf, wn_valornf, wd_emissaonf)

            Catch ex As Exception
                wb_retornows = False
            Finally
                fechar_aguardando()
            End Try
        Else
            Dim WebServiceNV As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                exibir_aguardando()

                WebServiceNV = New webLordaNor.ServiceNVSoapClient
                WebServiceNV.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                wb_resposta = WebServiceNV.frmCorrigirNotaRecebimento_Corrigir(wn_wregcliente, wn_codigonota, wn_numeronf, wn_valornf, wd_emissaonf)
                WebServiceNV.Close()

            Catch ex As Exception
                If WebServiceNV IsNot Nothing Then WebServiceNV.Abort()
                wb_retornows = False
            Finally
                fechar_aguardando()
            End Try
        End If

        If wb_retornows = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        If wb_resposta = False Then
            mensagem("Atenção!", "Não foi possível conectar Servidor.")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Disposing is how this form closes itself.
    ''' </summary>
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked
        Dispose()
    End Sub
End Class
End Namespace
