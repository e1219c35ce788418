' Moves the date of the financial entries marked in frmMovimentoFinanceiro.tbMovimento to a day
' chosen here, which must be today or at most six days earlier. On confirm, the marked rows are
' copied into a small table and sent with the new date to a remote service. When wc_tipoacesso is
' "D" the service is WebServiceLocal; otherwise a SOAP client is pointed at wc_cnWeb. Only if that
' call returns True is venda_cabec updated in cnLoja, inside one transaction.
Imports System.Net
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports RestSharp
Imports System.ServiceModel
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmMovimentoFinanceiroData
    '=== desativa o botão fechar do formulário, não permitindo fechar o formulário com comando Alt+F4
    Const CP_NOCLOSE_BUTTON As Integer = &H200
    Dim wd_datanovo As Date
    ''' <summary>
    ''' Adds CP_NOCLOSE_BUTTON to the window class style, so the form can only be left through
    ''' cmdConfirma or SimpleButton6.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property
    Private Sub frmMovimentoFinanceiroData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtInicio.DateTime = Today()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        wd_datanovo = dtInicio.DateTime
        If wd_datanovo > Today Then
            mensagem("Atenção!", "Data não pode ser maior que " & format_data(Today) & ".")
            Exit Sub
        End If
        ' DateDiff counts days from the new date up to today. With today on the 10th, the 3rd
        ' gives 7 and is rejected, while the 4th gives 6 and is accepted.
        If DateDiff(DateInterval.Day, wd_datanovo, Today) > 6 Then
            mensagem("Atenção!", "Intervalo entre a nova data e a data de hoje não pode ser maior que 7 dias.")
            Exit Sub
        End If
        '=======================================================
        Dim dtCorrige = New DataTable("corrigir_data")
        ' Holds one row per marked entry and is the table passed to corrigir_data_multiplos.
        ' codigovenda takes the source column codigo and is reused below as the key for the local
        ' update.
        dtCorrige.Columns.Add("chaveretaguarda", GetType(Integer))
        dtCorrige.Columns.Add("cod_vendatipo", GetType(Integer))
        dtCorrige.Columns.Add("codigovenda", GetType(Integer))
        '=======================================================
        Dim y As Integer
        Dim wl_ret As Boolean
        For y = 0 To frmMovimentoFinanceiro.tbMovimento.Rows.Count - 1
            With frmMovimentoFinanceiro.tbMovimento.Rows(y)
                ' Only rows whose marcar is True are copied. If none are marked, the confirmation
                ' still appears with a total of 0.
                If .Item("marcar") = True Then
                    dtCorrige.Rows.Add()
                    dtCorrige.Rows(dtCorrige.Rows.Count - 1)("chaveretaguarda") = .Item("chaveretaguarda")
                    dtCorrige.Rows(dtCorrige.Rows.Count - 1)("cod_vendatipo") = .Item("cod_vendatipo")
                    dtCorrige.Rows(dtCorrige.Rows.Count - 1)("codigovenda") = .Item("codigo")
                End If
            End With
        Next
        '=======================================================
        If Not confirma("Corrigir", "Confirma correção da data ? Total de " & dtCorrige.Rows.Count & " lançamento(s).") Then
            Exit Sub
        End If
        Rotinas.exibir_aguardando()
        ' On either path, any exception becomes wl_ret = False, so the user gets the
        ' connection-failure message instead of an unhandled error.
        If wc_tipoacesso = "D" Then
            Try
                wl_ret = WebServiceLocal.corrigir_data_multiplos(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wd_datanovo, dtCorrige)
            Catch ex As Exception
                wl_ret = False
            End Try
        Else
            Dim cliente As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                cliente = New webLordaNor.ServiceNVSoapClient
                cliente.Endpoint.Address = New EndpointAddress(wc_cnWeb)
                wl_ret = cliente.corrigir_data_multiplos(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wd_datanovo, dtCorrige)
            Catch ex As Exception
                wl_ret = False
            Finally
                ' Runs whether or not the call succeeded, so the SOAP channel is never left open.
                If cliente IsNot Nothing Then cliente.Abort()
            End Try
        End If
        Rotinas.fechar_aguardando()
        ' The local change follows the remote one. If the local update fails, the remote dates are
        ' already changed, which is the case the rollback message reports.
        If wl_ret Then
            Dim cmdWDataMovit = New SqlClient.SqlCommand
            cmdWDataMovit.Connection = cnLoja
            cmdWDataMovit.CommandText = "update venda_cabec set data=@pdata where codigo=@pcodigo"
            ' pdata is set once, while pcodigo is reassigned for every row, so one command updates
            ' each marked sale.
            cmdWDataMovit.Parameters.Add("pdata", SqlDbType.Date)
            cmdWDataMovit.Parameters.Add("pcodigo", SqlDbType.Int)
            cmdWDataMovit.Parameters("pdata").Value = wd_datanovo
            Dim tr As SqlClient.SqlTransaction
            Try
                ' If the connection or transaction cannot be opened, nothing local has changed
                ' yet; the connection is closed and the form stays open.
                Rotinas.abrir_cnSQL(cnLoja)
                tr = cnLoja.BeginTransaction
                cmdWDataMovit.Transaction = tr
            Catch ex As Exception
                Rotinas.fechar_cn(cnLoja)
                Rotinas.erro_comum(Err.Description)
                Exit Sub
            End Try
            Try
                For y = 0 To dtCorrige.Rows.Count - 1
                    With dtCorrige.Rows(y)
                        cmdWDataMovit.Parameters("pcodigo").Value = .Item("codigovenda")
                        cmdWDataMovit.ExecuteNonQuery()
                    End With
                Next
                tr.Commit()
                Rotinas.fechar_cn(cnLoja)
            Catch ex As Exception
                tr.Rollback()
                Rotinas.fechar_cn(cnLoja)
                Rotinas.erro_comum("Atenção! A data foi corrigida na retaguarda, porém não foi corrigida na loja. Entre em contato com o suporte do sistema.")
                Dispose()
                Exit Sub
            End Try
            ' wl_confirma is set to True only here, after both the remote and local updates
            ' succeed.
            wl_confirma = True
            mensagem("Atenção!", "Data corrigida com sucesso.")
            Dispose()
        Else
            erro_comum("Não foi possível corrigir a data. Verifique sua conexão com a Internet e/ou tente mais tarde.")
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without any update and leaves wl_confirma untouched.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dispose()
    End Sub
End Class
End Namespace
