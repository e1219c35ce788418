' Provides a support screen that edits store settings, runs ad hoc SQL against the store database
' and does maintenance jobs. On load, the settings and label tables come from the database and the
' TEF setting comes from an XML file in the current directory; the form closes if either load
' fails, and otherwise fills its option fields from row 0 of each. The save button writes the
' fields back to the XML file, the parametros table, each etiquetas row and the shared stLoja
' values, in that order. The other buttons each stand alone: they run typed SELECT, UPDATE or
' DELETE text, list check-digit numbers, reload photo links through a web service, or build a key.
Imports System.Data.SqlClient

Namespace DalreNix
Public Class frmSuporte
    ''' <summary>
    ''' Holds the result of the typed SELECT; its rows and columns are rebuilt on each run because
    ''' every query can return a different shape.
    ''' </summary>
    Dim tb As New DataTable
    Dim tbLoja As New DataTable
    Dim tbParametros As New DataTable
    ''' <summary>
    ''' Public and replaced by a new table on every load, so code outside the form must read the
    ''' field again after a reload rather than keep an old reference.
    ''' </summary>
    Public tbEtiquetas As New DataTable

    Private Sub frmSuporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The local tables must load before inicializar_campos, which reads row 0 of tbParametros
        ' and of DsLocal.parametros.
        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If carregar_parametros_xml() = False Then
            Me.Dispose()
            Exit Sub
        End If

        inicializar_campos()

    End Sub
    Public Function carregar_tabelas_locais() As Boolean

        tbLoja.Rows.Clear()
        tbParametros.Rows.Clear()
        tbEtiquetas.Rows.Clear()

        Try

            exibir_aguardando()

            ' Each call returns a new table that replaces the field, so the Rows.Clear calls above
            ' act on the tables being discarded.
            tbLoja = carrega_cadastro_padrao("loja", "chave", "")
            tbParametros = carrega_cadastro_padrao("parametros", "id", "")
            tbEtiquetas = carrega_cadastro_padrao("etiquetas", "codigo", "")

            fechar_aguardando()

            ' Or evaluates all three checks, and one empty table is enough to fail the whole load.
            If tb_Vazia(tbLoja) Or tb_Vazia(tbParametros) Or tb_Vazia(tbEtiquetas) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            ' Rebinding is needed because tbEtiquetas is now a different object, and the binding
            ' source would otherwise keep showing the old one.
            EtiquetastiposBindingSource.DataSource = tbEtiquetas

            Return True

        Catch ex As Exception

            ' Closes the wait indicator on the error path too, so it does not stay open after an
            ' exception.
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function
    Public Function carregar_tabelas_somenteetiquetas() As Boolean

        tbEtiquetas.Rows.Clear()

        Try

            exibir_aguardando()

            ' Reloads only the labels, and leaves the store and settings tables and the option
            ' fields as they are.
            tbEtiquetas = carrega_cadastro_padrao("etiquetas", "codigo", "")

            fechar_aguardando()

            If tb_Vazia(tbEtiquetas) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            EtiquetastiposBindingSource.DataSource = tbEtiquetas

            Return True

        Catch ex As Exception

            fechar_aguardando()
            erro_comum(ex.Message)
            Return False

        End Try

    End Function
    Public Function carregar_parametros_xml() As Boolean

        Dim dirAtual As String = CurDir()

        Try

            ' The path comes from the process's current directory, which is not necessarily the
            ' executable's folder.
            Dim Arquivo As New IO.FileInfo(CurDir() + "\parametros.xml")

            ' Clears the rows first so that a repeated read does not add the file's rows to ones
            ' that are already loaded.
            DsLocal.parametros.Rows.Clear()

            If Arquivo.Exists Then

                DsLocal.parametros.ReadXml(CurDir() + "\parametros.xml")

                Return True

            Else
                erro_comum("Arquivo de PARAMETROS.XML não encontrado.")
                Return False
            End If

        Catch
            erro_comum(Err.Description)
            Return False
        End Try


    End Function
    Public Function inicializar_campos() As Boolean

        txtSelect.Text = ""
        txtUpdate.Text = ""
        txtDelete.Text = ""

        SimpleButton1.Enabled = True

        ' Only row 0 is read, so the settings are treated as a single record; usaTEF comes from
        ' the XML file and the other three come from the database.
        optSistemaAnterior.EditValue = tbParametros.Rows(0)("sistema_anterior")
        optTipoComanda.EditValue = tbParametros.Rows(0)("tipocomanda")
        optUsarTeclado.EditValue = tbParametros.Rows(0)("usarteclado")

        optUsaTef.EditValue = DsLocal.parametros.Rows(0)("usaTEF")

        Return True

    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If consiste_select() = False Then
            Exit Sub
        End If

        ' Resets both the table schema and the grid columns so that columns from a previous query
        ' do not remain.
        tb.Rows.Clear()

        tb.Columns.Clear()

        GridControl1.DataSource = DBNull.Value

        GridView1.Columns.Clear()

        Dim cmd As New SqlCommand

        ' The connection is not opened here; SqlDataAdapter.Fill opens a closed connection itself
        ' and closes it again.
        cmd.Connection = cnLoja

        cmd.CommandText = txtSelect.Text

        Try

            Dim da As New SqlDataAdapter(cmd)

            da.Fill(tb)

        Catch
            erro_comum(Err.Description)
        End Try

        ' The grid is rebound even after an error, showing whatever rows were filled, possibly
        ' none.
        GridControl1.DataSource = tb

        GridView1.RefreshData()

    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        If consiste_update() = False Then
            Exit Sub
        End If

        If confirma("UPDATE", "Pode executar comando UPDATE ?") = False Then
            Exit Sub
        End If

        Dim cmd As New SqlCommand

        cmd.Connection = cnLoja

        cmd.CommandText = txtUpdate.Text


        Try

            ' Each path closes the connection again, whether ExecuteNonQuery succeeds or throws.
            abrir_cnSQL(cnLoja)

            cmd.ExecuteNonQuery()

            fechar_cn(cnLoja)

            mensagem("UPDATE", "Comando efetuado com sucesso!")

        Catch
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If consiste_delete() = False Then
            Exit Sub
        End If

        If confirma("UPDATE", "Pode executar comando DELETE ?") = False Then
            Exit Sub
        End If

        Dim cmd As New SqlCommand

        cmd.Connection = cnLoja

        cmd.CommandText = txtDelete.Text


        Try

            abrir_cnSQL(cnLoja)

            cmd.ExecuteNonQuery()

            fechar_cn(cnLoja)

            mensagem("DELETE", "Comando efetuado com sucesso!")

        Catch
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub
    Public Function consiste_select() As Boolean

        ' Only checks that the word appears somewhere in the text, not that the statement is
        ' valid.
        If verificar_texto_existe_string(txtSelect.Text, "select") Then
            'pode efetuar alteração
        Else
            mensagem("Atenção!", "Comando SELECT inválido. Falta comando SELECT.")
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Requires both the word update and the word where somewhere in the text; either one missing
    ''' stops the command before it runs.
    ''' </summary>
    Public Function consiste_update() As Boolean

        If verificar_texto_existe_string(txtUpdate.Text, "update") Then
            'pode efetuar alteração
        Else
            mensagem("Atenção!", "Comando UPDATE inválido. Falta comando UPDATE.")
            Return False
        End If


        If verificar_texto_existe_string(txtUpdate.Text, "where") Then
            'pode efetuar alteração
        Else
            mensagem("Atenção!", "Comando UPDATE inválido. Falta cláusula WHERE.")
            Return False
        End If

        Return True

    End Function
    Public Function consiste_delete() As Boolean

        If verificar_texto_existe_string(txtDelete.Text, "delete") Then
            'pode efetuar alteração
        Else
            mensagem("Atenção!", "Comando DELETE inválido. Falta comando DELETE.")
            Return False
        End If


        If verificar_texto_existe_string(txtDelete.Text, "where") Then
            'pode efetuar alteração
        Else
            mensagem("Atenção!", "Comando DELETE inválido. Falta cláusula WHERE.")
            Return False
        End If

        Return True

    End Function
    Public Function verificar_texto_existe_string(ByVal txtBox As String, ByVal wc_texto As String) As Boolean

        Try

            Dim wc_nomearquivo As String = txtBox

            ' InStr returns the 1-based position or 0, and CompareMethod.Text ignores case; for
            ' example "SELECT * FROM x" searched for "select" gives 1, which is True. A match
            ' inside a longer word also counts.
            If InStr(1, wc_nomearquivo, wc_texto, CompareMethod.Text) Then
                Return True
            Else
                Return False
            End If

        Catch
            Return False
        End Try

    End Function
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        ' EndEdit pushes any pending grid edit into tbEtiquetas before it is read. AcceptChanges
        ' does not limit what is saved, because the loop below sends every row whatever its state.
        EtiquetastiposBindingSource.EndEdit()
        tbEtiquetas.AcceptChanges()

        Dim dirAtual As String = CurDir()

        Dim index As Integer

        Dim cmd As New SqlCommand
        cmd.Connection = cnLoja
        ' No WHERE clause, so every row of parametros is updated, which matches the form reading
        ' only row 0.
        cmd.CommandText = "update parametros set sistema_anterior=@psistema_anterior,tipocomanda=@ptipocomanda,usarteclado=@pusarteclado"
        cmd.Parameters.Add("psistema_anterior", SqlDbType.Int)
        cmd.Parameters.Add("ptipocomanda", SqlDbType.Int)
        cmd.Parameters.Add("pusarteclado", SqlDbType.Int)
        cmd.Parameters("psistema_anterior").Value = optSistemaAnterior.EditValue
        cmd.Parameters("ptipocomanda").Value = optTipoComanda.EditValue
        cmd.Parameters("pusarteclado").Value = optUsarTeclado.EditValue

        Dim cmd2 As New SqlCommand
        cmd2.Connection = cnLoja
        cmd2.CommandText = "update etiquetas set ativo=@pativo,outras=@poutras where codigo=@pcodigo"
        cmd2.Parameters.Add("pativo", SqlDbType.Bit)
        cmd2.Parameters.Add("poutras", SqlDbType.Bit)
        cmd2.Parameters.Add("pcodigo", SqlDbType.Int)

        ' Set before the try so that WriteXml below saves the new TEF value.
        DsLocal.parametros.Rows(0)("usaTEF") = optUsaTef.EditValue

        Try

            'gravar arquivo xml
            DsLocal.parametros.WriteXml(dirAtual + "\parametros.xml")

            wc_usaTEF = optUsaTef.EditValue

            abrir_cnSQL(cnLoja)

            cmd.ExecuteNonQuery()

            ' One UPDATE per label row, keyed by codigo and reusing cmd2 with new parameter
            ' values; there is no transaction, so rows sent before an error stay written.
            For index = 0 To tbEtiquetas.Rows.Count - 1
                With tbEtiquetas.Rows(index)

                    cmd2.Parameters("pativo").Value = .Item("ativo")
                    cmd2.Parameters("poutras").Value = .Item("outras")
                    cmd2.Parameters("pcodigo").Value = .Item("codigo")

                    cmd2.ExecuteNonQuery()

                End With
            Next

            fechar_cn(cnLoja)

            ' The shared stLoja values change only after every database write has succeeded.
            stLoja.sistema_anterior = optSistemaAnterior.EditValue
            stLoja.tipocomanda = optTipoComanda.EditValue
            stLoja.usarteclado = optUsarTeclado.EditValue

            mensagem("Parametros", "Atualização efetuada com sucesso.")

            Me.Dispose()

        Catch
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try

    End Sub
    Private Sub GroupControl1_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles GroupControl1.CustomButtonClick


        Select Case e.Button.Properties.Caption

            Case "Tabelas"

                ' Fills in a query that lists the user tables of the SQL Server database by name.
                txtSelect.Text = "select name FROM SYSOBJECTS WHERE XTYPE='U' order by name"

            Case "Limpar"
                GoTo limpartela

        End Select

        ' Stops captions other than Limpar from reaching the label that clears the text.
        Exit Sub

limpartela:

        txtSelect.Text = ""

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        ' This local tb hides the field of the same name, so the number list does not disturb the
        ' query grid.
        Dim tb As New DataTable
        Dim index As Integer

        tb.Columns.Add("numero", GetType(String))

        ' Both ends are included; start 100 with count 3 gives 100 to 103, four rows, each with
        ' gera_digito_modulo11 of the number appended to it.
        For index = CInt(SpinEdit2.Value) To CInt(SpinEdit2.Value + SpinEdit1.Value)

            tb.Rows.Add()
            tb.Rows(tb.Rows.Count - 1)("numero") = CStr(index) & gera_digito_modulo11(index)

        Next

        GridControl2.DataSource = tb

        GridView2.RefreshData()

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        frmModelosCorrecao.ShowDialog()

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click

        If confirma("Fotos", "Deseja carregar todos links de fotos ?") = False Then
            Exit Sub
        End If

        Dim tbModelo As New DataTable
        Dim ok As Boolean = True

        exibir_aguardando()

        ' The value D reads through WebServiceLocal; any other value uses the SOAP client pointed
        ' at wc_cnWeb.
        If wc_tipoacesso = "D" Then

            Try
                tbModelo = WebServiceLocal.carregar_modelo_cor_fotos(wn_wregcliente)
            Catch ex As Exception
                ok = False
            End Try

        Else

            Try
                Dim webNVLoja As New webLordaNor.ServiceNVSoapClient

                Try
                    webNVLoja.Endpoint.Address = New ServiceModel.EndpointAddress(wc_cnWeb)

                    tbModelo = webNVLoja.carregar_modelo_cor_fotos(wn_wregcliente)
                Finally
                    ' Abort in Finally releases the client channel whether the call succeeded or
                    ' threw.
                    webNVLoja.Abort()
                End Try

            Catch ex As Exception
                ok = False
            End Try

        End If

        fechar_aguardando()

        If ok = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        ' Stops before the delete when nothing came back, so the existing photo links stay as they
        ' were.
        If tb_Vazia(tbModelo) Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Exit Sub
        End If

        Dim cmd As New SqlCommand
        cmd.Connection = cnLoja
        cmd.CommandText = "delete from modelo_cor_fotos"

        Dim cmd2 As New SqlCommand
        cmd2.Connection = cnLoja
        cmd2.CommandText = "insert into modelo_cor_fotos (cod_modelocor,linkimg01) values (@pcod_modelocor,@plinkimg01)"
        cmd2.Parameters.Add("pcod_modelocor", SqlDbType.Int)
        cmd2.Parameters.Add("plinkimg01", SqlDbType.VarChar)

        ProgressBarControl1.Properties.Step = 1
        ProgressBarControl1.Properties.PercentView = True
        ' One step per inserted row; with 500 rows the range is 0 to 499.
        ProgressBarControl1.Properties.Maximum = tbModelo.Rows.Count - 1
        ProgressBarControl1.Properties.Minimum = 0

        Dim tr As SqlTransaction
        Dim index As Integer

        Try

            abrir_cnSQL(cnLoja)

            ' The delete and all the inserts share one transaction, so a failure rolls back to the
            ' previous set of links.
            tr = cnLoja.BeginTransaction

            ' Each command must be enlisted, because SqlCommand throws if it runs on a connection
            ' with a pending local transaction without it.
            cmd.Transaction = tr
            cmd2.Transaction = tr

        Catch
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
            Exit Sub
        End Try

        Try

            cmd.ExecuteNonQuery()

            For index = 0 To tbModelo.Rows.Count - 1
                With tbModelo.Rows(index)

                    cmd2.Parameters("pcod_modelocor").Value = .Item("cod_modelocor")
                    cmd2.Parameters("plinkimg01").Value = .Item("linkimg01")
                    cmd2.ExecuteNonQuery()

                    ProgressBarControl1.PerformStep()
                    ProgressBarControl1.Update()

                End With
            Next

            tr.Commit()

            fechar_cn(cnLoja)

            mensagem("Atenção!", "Operação concluída com sucesso.")

        Catch
            tr.Rollback()
            fechar_cn(cnLoja)
            erro_comum(Err.Description)
        End Try


    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click

        ' Resets the shared flag so that a True left over from an earlier dialog does not trigger
        ' a reload; the labels reload only if the flag is True after the dialog closes.
        wl_confirma = False

        frmEtiquetasServidor.ShowDialog()

        If wl_confirma Then
            carregar_tabelas_somenteetiquetas()
        End If

    End Sub

    Private Sub SimpleButton8_Click_1(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        Dim chave As String = ""

        ' The calls must run in the order initialize, generate, finalize; if initialization fails,
        ' the key is not generated and the text field is left unchanged.
        If ACBr_Inicializar("on", stNFCe.arquivoINI, True) = False Then
            erro_comum("Não foi possível inicializar")
            Exit Sub
        End If

        chave = ACBr_GerarChave(35, 90350532, 65, 1, 1980, 1, "29/11/2025", "11.222.333/0001-81", True)

        ACBr_Finalizar("on", stNFCe.exibirmensagens)

        TextEdit1.Text = chave

    End Sub

End Class
End Namespace
