' Loads a full price table from a web service and writes those prices into the local modelo_cor
' table. The load button fills tbPrecos either from a local service object or from a SOAP client,
' depending on wc_tipoacesso. The update button then applies every loaded row inside one SQL
' transaction on cnLoja. The two frames enforce the order of steps: prices must load before the
' update can run.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports DevExpress.XtraEditors
Imports System.ServiceModel

Namespace DalreNix
Public Class frmAlteracaoGeralPrecos

    ''' <summary>
    ''' Filled by the load button and read by the update button; until then it is empty, with no
    ''' columns.
    ''' </summary>
    Dim tbPrecos As New DataTable()

    Private Sub frmAlteracaoGeralPrecos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Only the top frame is usable at first, so the update in the bottom frame cannot run
        ' before a load.
        fraTopo.Enabled = True
        fraRodape.Enabled = False

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim bResp As Boolean

        bResp = True

        If Not confirma("Carregar", "Pode carregar preços ?") Then
            Exit Sub
        End If

        exibir_aguardando()

        ' "D" uses the local service object; any other value calls the SOAP service at the address
        ' in wc_cnWeb.
        If wc_tipoacesso = "D" Then

            Try
                tbPrecos = webserviceLocal.carregar_todos_precos(wn_wregcliente)

            Catch ex As Exception
                bResp = False
            End Try

        Else

            Try

                Dim client As New webLordaNor.ServiceNVSoapClient()
                Try
                    client.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                    tbPrecos = client.carregar_todos_precos(wn_wregcliente)
                Finally
                    ' The channel is aborted whether or not the call succeeded, and any exception
                    ' still reaches the outer Catch.
                    client.Abort()
                End Try

            Catch ex As Exception
                bResp = False
            End Try

        End If

        fechar_aguardando()

        If Not bResp Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' A returned table with no columns counts as a failed load, just like an exception.
        If tbPrecos.Columns.Count = 0 Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        fraTopo.Enabled = False
        fraRodape.Enabled = True

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        Me.Dispose()

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Dim i As Int32
        Dim dtrw As DataRow

        If Not confirma("Atualizar", "Pode atualizar preços ?") Then
            Exit Sub
        End If

        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ProgressBarControl1.Properties.Maximum = tbPrecos.Rows.Count - 1
        ProgressBarControl1.Properties.Minimum = 0

        Dim sqlcmd As New SqlCommand

        sqlcmd.Connection = cnLoja
        ' Parameters are created once, and only their values change per row.
        sqlcmd.CommandText = "update modelo_cor set precovenda=@pprecovenda,precoparcelado=@pprecoparcelado " &
                                "where codigo=@pcodigo"
        sqlcmd.Parameters.Add("pprecovenda", SqlDbType.Decimal)
        sqlcmd.Parameters.Add("pprecoparcelado", SqlDbType.Decimal)
        sqlcmd.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim sqltr As SqlTransaction
        Try
            abrir_cnSQL(cnLoja)
            ' If the connection or transaction cannot open, the connection is closed and nothing
            ' is written.
            sqltr = cnLoja.BeginTransaction
            sqlcmd.Transaction = sqltr
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try

            ' One failing row rolls back every earlier row, because Commit runs only after the
            ' last row.
            For i = 0 To tbPrecos.Rows.Count - 1
                dtrw = tbPrecos.Rows(i)

                sqlcmd.Parameters("pprecovenda").Value = dtrw("precovenda")
                sqlcmd.Parameters("pprecoparcelado").Value = dtrw("precoparcelado")
                sqlcmd.Parameters("pcodigo").Value = dtrw("codigo")

                sqlcmd.ExecuteNonQuery()

                ProgressBarControl1.PerformStep()
                ProgressBarControl1.Update()
            Next

            sqltr.Commit()
            fechar_cn(cnLoja)

            mensagem("Atenção!", "Atualização de preços efetuada com sucesso.")

            Me.Dispose()

        Catch ex As Exception
            sqltr.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
