' Asks the server for today's date and lets the user pick an order receipt date no later than that
' date and at most five days before it. On load, the date comes from a local web service when
' wc_tipoacesso is "D", otherwise from a SOAP client pointed at wc_cnWeb. If that fails, the form
' disposes itself. Confirm writes the chosen date to stRecebimento; cancel writes nothing.
Imports Microsoft.VisualBasic
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.ViewInfo

Namespace DalreNix
Public Class frmDataRecebimentoPedido

    ''' <summary>
    ''' Server date with the time removed; it is the upper limit and the reference point for the
    ''' five-day window in the confirm handler.
    ''' </summary>
    Dim wd_dataservidor As Date

    Private Sub frmDataRecebimentoPedido_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        If tentar_data_Servidor() = False Then
            Me.Dispose()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Exceptions are swallowed, so a failed call leaves mtabela as an empty table with no columns,
    ''' which the first check below rejects.
    ''' </summary>
    Function tentar_data_Servidor() As Boolean
        Dim mtabela As New DataTable("retorno")

        'preciso pegar data do servidor
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                mtabela = WebServiceLocal.web_pegar_data_servidor(wn_wregcliente)
            Catch ex As Exception
            End Try
        Else
            Dim webnv As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                webnv = New webLordaNor.ServiceNVSoapClient
                webnv.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                mtabela = webnv.web_pegar_data_servidor(wn_wregcliente)
                webnv.Close()
            Catch ex As Exception
                ' Abort releases the channel without calling Close, which can throw on a faulted
                ' channel.
                If webnv IsNot Nothing Then webnv.Abort()
            End Try
        End If

        fechar_aguardando()


        If mtabela.Columns.Count = 0 Then
            erro_comum("Não foi possível verificar Data do Servidor.")
            Return False
        End If
        If mtabela.Rows.Count = 0 Then
            erro_comum("Não foi possível verificar Data do Servidor.")
            Return False
        End If

        With mtabela.Rows(0)
            ' The first row must carry an "ok" flag and a "data" value.
            If .Item("ok") = False Then
                erro_comum("Não foi possível verificar Data do Servidor.")
                Return False
            End If
            If Not IsDate(.Item("data")) Then
                erro_comum("Não foi possível verificar Data do Servidor.")
                Return False
            End If


            wd_dataservidor = data_sem_hora(.Item("data"))
            dteAbre.EditValue = wd_dataservidor

        End With
        Return True
    End Function

    Private Sub cmdConfirma_Click(sender As System.Object, e As System.EventArgs) Handles cmdConfirma.Click
        If dteAbre.DateTime > wd_dataservidor Then
            mensagem("Atenção!", "Data de Recebimento não pode ser maior que hoje.")
            Exit Sub
        End If
        ' Example: with a server date of the 10th, choosing the 4th gives 6 and is rejected, while
        ' the 5th gives 5 and is accepted.
        If DateDiff(DateInterval.Day, dteAbre.DateTime, wd_dataservidor) > 5 Then
            mensagem("Atenção!", "Data de Recebimento não pode ser menor que 5 dias atrás.")
            Exit Sub
        End If
        ' The confirmation flag is True only when the chosen date differs from the server date.
        If wd_dataservidor = dteAbre.DateTime Then
            stRecebimento.datarecebimento = data_sem_hora(dteAbre.DateTime)
            stRecebimento.confirmadatarecebimento = False
        Else
            stRecebimento.datarecebimento = data_sem_hora(dteAbre.DateTime)
            stRecebimento.confirmadatarecebimento = True
        End If
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Closes without writing to stRecebimento.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
