' Dialog that creates or edits one header row in banca_cabec, with the mode taken from the shared
' wc_operacao value ("I" insert, "A" edit). In edit mode it reads from, and later writes back to,
' the row selected in frmBancas.GridView1 (located through wn_linhadev), so that selection must
' not change while the dialog is open. Confirming validates the three inputs and then runs the
' insert or update in a transaction on cnLoja. A successful save sets wl_confirma to True and
' disposes the form, while the cancel button only disposes it.
Imports System.Data.SqlClient
Namespace DalreNix
Public Class frmBancaIncluir

    Private Sub frmBancaIncluir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any mode other than "I" or "A" loads nothing into the fields.
        Select Case wc_operacao
            Case "I"
                ' An empty EditValue means no option is chosen, and the confirm checks treat it as
                ' missing input.
                TextEdit1.Text = ""
                RadioGroup2.EditValue = ""
                RadioGroup1.EditValue = ""
            Case "A"
                Dim row As DataRow
                row = frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))
                TextEdit1.Text = row("descricao")
                RadioGroup2.EditValue = row("comautorizacao")
                RadioGroup1.EditValue = row("confirmauso")
        End Select
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        ' The trimmed text is written back to the field, so the saved and displayed values match
        ' and a whitespace-only description is rejected as empty.
        TextEdit1.Text = Trim(TextEdit1.Text)
        If TextEdit1.Text = "" Then
            mensagem("Atencão!", "Informe a Descrição da Promoção.")
            Exit Sub
        End If
        If RadioGroup2.EditValue = "" Then
            mensagem("Atencão!", "Informe se será necessário Autorização do Gerente no momento da venda.")
            Exit Sub
        End If
        If RadioGroup1.EditValue = "" Then
            mensagem("Atencão!", "Informe se o Vendedor será questionado sobre o uso do preço promocional no momento da venda.")
            Exit Sub
        End If
        ' Authorization "S" requires that the seller is also asked about promotional use. For
        ' example, S/S and N/N pass, while S/N is rejected.
        If RadioGroup2.EditValue = "S" And RadioGroup1.EditValue = "N" Then
            mensagem("Atencão!", "Quando Autorização do Gerente é necessária, o vendedor também terá que optar se vai ou não usar preço promocional.")
            Exit Sub
        End If

        Dim cmm As SqlCommand
        cmm = New SqlCommand

        cmm.Connection = cnLoja
        Select Case wc_operacao
            Case "I"
                ' qtde starts at 0, and the batch returns the new identity as an int for the
                ' follow-up status update.
                cmm.CommandText = "insert into banca_cabec (data,cod_usuario,descricao,qtde,comautorizacao,confirmauso) " & _
                          "values (@pdata,@pcod_usuario,@pdescricao,0,@pcomautorizacao,@pconfirmauso); select cast(scope_identity() as int)"
                cmm.Parameters.Add("pdata", SqlDbType.Date)
                cmm.Parameters.Add("pcod_usuario", SqlDbType.Int)
                cmm.Parameters.Add("pdescricao", SqlDbType.VarChar)
                cmm.Parameters.Add("pcomautorizacao", SqlDbType.VarChar)
                cmm.Parameters.Add("pconfirmauso", SqlDbType.VarChar)

                cmm.Parameters("pdata").Value = Today
                cmm.Parameters("pcod_usuario").Value = stUsuario.codigoultimaautorizacao
                cmm.Parameters("pdescricao").Value = TextEdit1.Text
                cmm.Parameters("pcomautorizacao").Value = RadioGroup2.EditValue
                cmm.Parameters("pconfirmauso").Value = RadioGroup1.EditValue

            Case "A"
                cmm.CommandText = "update banca_cabec set descricao=@pdescricao,comautorizacao=@pcomautorizacao,confirmauso=@pconfirmauso where codigo=@pcodigo"
                cmm.Parameters.Add("pdescricao", SqlDbType.VarChar)
                cmm.Parameters.Add("pcomautorizacao", SqlDbType.VarChar)
                cmm.Parameters.Add("pconfirmauso", SqlDbType.VarChar)
                cmm.Parameters.Add("pcodigo", SqlDbType.Int)
                cmm.Parameters("pdescricao").Value = TextEdit1.Text
                cmm.Parameters("pcomautorizacao").Value = RadioGroup2.EditValue
                cmm.Parameters("pconfirmauso").Value = RadioGroup1.EditValue
                ' This is the same grid row that was loaded at open and is updated after commit,
                ' so all three refer to one record.
                cmm.Parameters("pcodigo").Value = frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))("codigo")
        End Select

        Dim cmm_ult_cod As SqlCommand
        cmm_ult_cod = New SqlCommand
        cmm_ult_cod.Connection = cnLoja
        cmm_ult_cod.CommandText = "select top 1 codigo from banca_cabec order by codigo desc"
        Dim cmm_senha As SqlCommand
        cmm_senha = New SqlCommand
        cmm_senha.Connection = cnLoja
        ' The status update runs only for inserts, after the new code is known.
        cmm_senha.CommandText = "update banca_cabec set status=@pstatus,senha=@psenha where codigo=@pcodigo"
        cmm_senha.Parameters.Add("pstatus", SqlDbType.Int)
        cmm_senha.Parameters.Add("psenha", SqlDbType.VarChar)
        cmm_senha.Parameters.Add("pcodigo", SqlDbType.Int)

        Dim wn_cod As Integer
        wn_cod = 0
        ' Every new row gets status 3 when frmBancas.wc_banca_autorizacao is "N" and 1 for any
        ' other value.
        Dim wn_status As Integer = IIf(frmBancas.wc_banca_autorizacao = "N", 3, 1)
        Dim tr As SqlTransaction
        Try
            ' The connection is opened and all three commands are bound to one transaction before
            ' any of them runs. If this fails, the connection is closed, the error is shown and
            ' the form stays open.
            abrir_cnSQL(cnLoja)
            tr = cnLoja.BeginTransaction
            cmm.Transaction = tr
            cmm_ult_cod.Transaction = tr
            cmm_senha.Transaction = tr
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(ex.Message)
            Exit Sub
        End Try


        Try
            If wc_operacao = "I" Then
                ' The new code is returned by the insert batch itself, so it is the row just
                ' inserted by this session.
                wn_cod = cmm.ExecuteScalar
                ' The status and criptografa(status, code) are written inside the same transaction
                ' as the insert, so they are committed together with it.
                cmm_senha.Parameters("pstatus").Value = wn_status
                cmm_senha.Parameters("psenha").Value = criptografa(wn_status, wn_cod)
                cmm_senha.Parameters("pcodigo").Value = wn_cod
                cmm_senha.ExecuteNonQuery()
            Else
                cmm.ExecuteNonQuery()
            End If

            ' wl_confirma is set only after the commit succeeds.
            tr.Commit()
            fechar_cn(cnLoja)
            wl_confirma = True
            ' For edits, the cached grid row is updated and AcceptChanges clears its modified
            ' state, so the table matches the database without a reload.
            If wc_operacao = "A" Then
                Dim row As DataRow
                row = frmBancas.tbBancaCabec.Rows(wn_linhadev(frmBancas.GridView1))
                row("descricao") = TextEdit1.Text
                row("comautorizacao") = RadioGroup2.EditValue
                row("confirmauso") = RadioGroup1.EditValue
                row.AcceptChanges()
            End If
            Me.Dispose()
        Catch ex As Exception
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

    End Sub
End Class
End Namespace
