' Loads the local settings file, runs the data exchange with the back office, and routes menu and
' notice clicks to other screens. verifica_grava_parametros_locais reads parametros.xml into
' DsLocal.parametros, copies its values into wc_ globals, and saves the file again only when it
' filled in defaults; carregar_tabelas_locais then fills dsInicial. Timer1_Tick,
' cmdComunicacao_Click and comunicacao_ao_fechar repeat one sequence: clear stNFCe.comunicacao,
' call comunicacao_upload_download, and update and then delete the NFC-e configuration tables only
' if the exchange set that flag again. stLoja.emcomunicacao and stNFCe.emcomunicacao are checked
' as busy flags so that new work is skipped while a run is in progress, and pausa_comunicacao
' blocks every exchange. Most click handlers only pass a fixed three-number code to
' chamar_formulario.
Imports System.IO

Imports System.IO.Compression
Imports DevExpress.Utils
Imports System.ServiceProcess
Imports System.Net.Mail
Imports DevExpress.Data

Namespace DalreNix
Partial Public Class frmIncial
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True only when parametros.xml exists, can be parsed, names a local database and, if
    ''' defaults were added, can be written back. Every failure is reported through erro_comum or a
    ''' prompt before the function returns False.
    ''' </summary>
    Function verifica_grava_parametros_locais() As Boolean

        ' CurDir() is the process's current working directory, not necessarily the executable's
        ' folder. The settings file, its rewrite and DalreNixConfig.exe are all resolved against
        ' that directory.
        Dim xLocal As New FileInfo(CurDir() & "\" & "parametros.xml")
        If Not xLocal.Exists Then
            erro_comum("Arquivo de configuração de conexão (parametros.xml) não encontrado.")
            Return False
        End If

        ' Set to True when any of the four defaulted settings below was null and received a value.
        ' It is the only condition that causes the file to be written back.
        Dim xExiste As Boolean = False
        Try
            ' Any read or parse error produces the same generic message; the exception's own text
            ' is not shown.
            DsLocal.parametros.ReadXml(CurDir() & "\" & "parametros.xml")
        Catch Erro As Exception
            erro_comum("Erro ao ler arquivo de configuração (parametros.xml).")
            Return False
        End Try

        ' All settings come from row 0 only. This line sits outside the Try, so it relies on the
        ' file holding at least one row.
        With DsLocal.parametros.Rows(0)
            ' A null or blank local database name always ends the call with False. This happens
            ' whether the user accepts the prompt and starts the configurator or declines it, so
            ' loading never continues past this point in the same call.
            If IsDBNull(.Item("banco_local")) OrElse Trim(.Item("banco_local")) = "" Then
                If confirma("Banco de Dados", "Nome do Banco de Dados Local não foi informado nas configurações." & vbCrLf & "Deseja fazer a configuração ?") Then
                    Process.Start(CurDir() & "\" & "DalreNixConfig.exe")
                End If
                Return False
            End If

            ' The four blocks that follow share one pattern. A DBNull column gets a default,
            ' stored both in the row (so it is saved) and in its wc_ global, and the block raises
            ' xExiste. A present value is copied to the global unchanged. Example: a file with no
            ' usaTEF value leaves wc_usaTEF = "N", and the file is rewritten with usaTEF set to N.
            If IsDBNull(.Item("diretorio_raiz")) Then
                .Item("diretorio_raiz") = ""
                wc_diretorioraiz = ""
                xExiste = True
            Else
                wc_diretorioraiz = .Item("diretorio_raiz")
            End If

            ' The default here is "N", the same default used for usaTEF and PDVDARUMA.
            ' diretorio_raiz alone defaults to an empty string.
            If IsDBNull(.Item("verificarSQL")) Then
                .Item("verificarSQL") = "N"
                wc_verificarSQL = "N"
                xExiste = True
            Else
                wc_verificarSQL = .Item("verificarSQL")
            End If

            If IsDBNull(.Item("usaTEF")) Then
                .Item("usaTEF") = "N"
                wc_usaTEF = "N"
                xExiste = True
            Else
                wc_usaTEF = .Item("usaTEF")
            End If

            If IsDBNull(.Item("PDVDARUMA")) Then
                .Item("PDVDARUMA") = "N"
                wc_PDVDARUMA = "N"
                xExiste = True
            Else
                wc_PDVDARUMA = .Item("PDVDARUMA")
            End If

            ' duasinstancias is handled differently: it is neither defaulted nor written back.
            ' wc_duasinstancias is only ever set to "S" here, so a null or non-"S" value leaves
            ' the global with whatever value it already had.
            If Not IsDBNull(.Item("duasinstancias")) Then
                If .Item("duasinstancias") = "S" Then
                    wc_duasinstancias = "S"
                End If
            End If

        End With

        ' WriteXml rewrites the whole table, so the saved file gains the defaults filled in above.
        ' If the write fails, the function returns False even though the wc_ globals were already
        ' assigned.
        If xExiste Then
            Try
                DsLocal.parametros.WriteXml(CurDir() & "\" & "parametros.xml")
            Catch Erro As Exception
                erro_comum("Erro ao gravar arquivo de configuração (parametros.xml).")
                Return False
            End Try
        End If

        Return True

    End Function

    ''' <summary>
    ''' Replaces dsInicial with the set returned by carrega_tabelas_form_inicial for
    ''' stLoja.computador. The old set's tables are cleared first, so after an exception dsInicial
    ''' is left with no tables.
    ''' </summary>
    Function carregar_tabelas_locais() As Boolean

        dsInicial.Tables.Clear()

        Try

            ' The waiting indicator is closed on both the normal path and the exception path. On
            ' the exception path the exception's message is shown to the user.
            exibir_aguardando()
            dsInicial = carrega_tabelas_form_inicial(stLoja.computador)
            fechar_aguardando()

            ' A DataSet with no tables counts as failure even though no exception was raised.
            If dsInicial.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas locais.                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                                   ")
                Return False
            End If

            Return True

        Catch Erro As Exception
            fechar_aguardando()
            erro_comum(Erro.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Periodic driver of the exchange. Only the communicator computer exchanges data; the others
    ''' just refresh the queue bar and the notices.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' While an exchange is already running, the whole tick is skipped, notices included, so a
        ' tick never starts a second exchange on top of one in progress.
        If stLoja.emcomunicacao Then Exit Sub

        If stLoja.comunicador = "S" Then

            ' On the communicator, a pause or a True result from verifica_base_limpa leaves the
            ' sub before the notices, so those ticks refresh nothing at all.
            If stLoja.pausa_comunicacao = "S" Then
                Exit Sub
            End If

            If verifica_base_limpa() Then
                Exit Sub
            End If

            ' Cleared before the exchange so the NFC-e step below runs only if this exchange sets
            ' the flag again. Without the reset, a value left over from an earlier run could
            ' trigger it.
            stNFCe.comunicacao = False
            ' The timer passes False for both arguments, while closing and the manual button pass
            ' True and the VELMEREX flag.
            comunicacao_upload_download(False, False)

            If stNFCe.comunicacao Then
                ' The NFC-e tables are deleted only after they were applied successfully. Both
                ' kinds of failure are only logged, so the tick carries on to the queue bar and
                ' the notices.
                If atualizacao_tabelas_nfce(False) Then
                    If Not apagar_atualizacao_nfce() Then
                        gravar_log("Não foi possível apagar as tabelas de configurações de NFC-e.")
                    End If
                Else
                    gravar_log("Não foi possível atualizar as configurações de NFC-e.")
                End If
            End If


            acerta_barra_fila()

        Else

            ' Machines that are not the communicator never exchange; they only refresh the queue
            ' bar before the notices.
            acerta_barra_fila()

        End If

        ' Each verifica_ result is passed straight to its exibir_aviso_ routine, so all five
        ' notices are recomputed on every tick that reaches this point.
        exibir_aviso_preco(verifica_alteracao_preco)
        exibir_aviso_transferencia(verifica_transferencia)
        exibir_aviso_pedidocliente(verifica_pedidocliente)
        exibir_aviso_vistartrocas(verifica_vistartrocas)
        exibir_aviso_nfependente(verifica_nfe)

        ' Runs last, after any exchange on this tick has finished.
        verifica_servidor_desatualizado()

    End Sub

    ''' <summary>
    ''' Runs an exchange before closing and returns True when the close may go ahead. The user with
    ''' codigo 9999 skips the exchange and gets True at once. A paused system gets False, but
    ''' fechar_sistema_tela_inicial checks the pause itself before it ever calls this function.
    ''' </summary>
    Function comunicacao_ao_fechar() As Boolean
        If stUsuario.codigo = 9999 Then
            Return True
        End If
        ' A running exchange refuses the close with a message instead of waiting for it to finish.
        If stLoja.emcomunicacao Then
            mensagem("Atenção!", "Sistema em comunicação no momento. Aguarde para fechar.")
            Return False
        End If
        If stLoja.pausa_comunicacao <> "S" Then
            If stLoja.emcomunicacao Then
                mensagem("Atenção!", "Sistema em comunicação no momento. Tente mais tarde.")
                Return False
            End If
            Dim xAuto As Boolean = False
            If stUsuario.descricao = "VELMEREX" Then
                xAuto = True
            End If

            ' Same sequence as the timer tick. Failures of the NFC-e update or delete are only
            ' logged, so the function still returns True below.
            stNFCe.comunicacao = False
            comunicacao_upload_download(True, xAuto)

            If stNFCe.comunicacao Then
                If atualizacao_tabelas_nfce(xAuto) Then
                    If Not apagar_atualizacao_nfce() Then
                        gravar_log("Não foi possível apagar as tabelas de configurações de NFC-e.")
                    End If
                Else
                    gravar_log("Não foi possível atualizar as configurações de NFC-e.")
                End If
            End If

            ' True does not mean the exchange itself succeeded. It only means an exchange was run
            ' while the system was not paused.
            Return True
        End If

        ' Reached only when pausa_comunicacao is "S".
        Return False

    End Function
    ''' <summary>
    ''' The menu handlers from here on only forward a fixed triple to chamar_formulario. Buttons
    ''' that share the first two values differ in the third: BarButtonItem94 and BarButtonItem95
    ''' both send 10 and 150, with 1 and 2 respectively. A third value of 0 is used where only one
    ''' button shares the first two values.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        chamar_formulario(10, 10, 0)
    End Sub

    Private Sub BarButtonItem28_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        chamar_formulario(10, 40, 0)
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        chamar_formulario(10, 20, 0)
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        chamar_formulario(10, 30, 0)
    End Sub

    Private Sub BarButtonItem18_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem18.ItemClick
        chamar_formulario(10, 120, 0)
    End Sub

    Private Sub BarButtonItem19_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem19.ItemClick
        chamar_formulario(10, 130, 0)
    End Sub

    Private Sub BarButtonItem20_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem20.ItemClick
        chamar_formulario(10, 140, 0)
    End Sub

    Private Sub BarButtonItem94_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem94.ItemClick
        ' Paired with BarButtonItem95 below, which sends the same first two values with 2 as the
        ' third.
        chamar_formulario(10, 150, 1)
    End Sub

    Private Sub BarButtonItem95_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem95.ItemClick
        chamar_formulario(10, 150, 2)
    End Sub


    Private Sub BarButtonItem83_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem83.ItemClick
        ' This handler and the handlers that follow, down to cmdRPE_PagarFatura, form groups that
        ' share the first two values and number their third value upward from 1.
        chamar_formulario(10, 50, 1)
    End Sub

    Private Sub BarButtonItem84_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem84.ItemClick
        chamar_formulario(10, 50, 2)
    End Sub

    Private Sub BarButtonItem80_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem80.ItemClick
        chamar_formulario(10, 60, 1)
    End Sub

    Private Sub BarButtonItem81_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem81.ItemClick
        chamar_formulario(10, 60, 2)
    End Sub

    Private Sub BarButtonItem82_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem82.ItemClick
        chamar_formulario(10, 60, 3)
    End Sub

    Private Sub BarButtonItem85_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem85.ItemClick
        chamar_formulario(10, 65, 1)
    End Sub

    Private Sub BarButtonItem86_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem86.ItemClick
        chamar_formulario(10, 65, 2)
    End Sub

    Private Sub BarButtonItem87_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem87.ItemClick
        chamar_formulario(10, 65, 3)
    End Sub

    Private Sub cmdRPE_Fatura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRPE_Fatura.ItemClick
        chamar_formulario(10, 66, 1)
    End Sub

    Private Sub cmdRPE_Simular_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRPE_Simular.ItemClick
        chamar_formulario(10, 66, 2)
    End Sub

    Private Sub cmdRPE_PagarFatura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdRPE_PagarFatura.ItemClick
        chamar_formulario(10, 66, 3)
    End Sub

    Private Sub BarButtonItem12_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        chamar_formulario(10, 70, 0)
    End Sub

    Private Sub BarButtonItem13_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem13.ItemClick
        chamar_formulario(10, 80, 0)
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        chamar_formulario(10, 100, 0)
    End Sub

    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        chamar_formulario(10, 110, 0)
    End Sub

    Private Sub BarButtonItem24_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem24.ItemClick
        chamar_formulario(10, 90, 0)
    End Sub

    Private Sub BarButtonItem25_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        chamar_formulario(10, 92, 0)
    End Sub

    Private Sub BarButtonItem40_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem40.ItemClick
        ' The handlers from here on send 20 as the first value, and those further down send 30 and
        ' then 40.
        chamar_formulario(20, 10, 0)
    End Sub

    Private Sub BarButtonItem41_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem41.ItemClick
        chamar_formulario(20, 20, 0)
    End Sub

    Private Sub BarButtonItem42_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem42.ItemClick
        chamar_formulario(20, 30, 0)
    End Sub

    Private Sub BarButtonItem43_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem43.ItemClick
        chamar_formulario(20, 40, 0)
    End Sub

    Private Sub BarButtonItem44_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem44.ItemClick
        chamar_formulario(20, 43, 0)
    End Sub

    Private Sub BarButtonItem45_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem45.ItemClick
        chamar_formulario(20, 45, 0)
    End Sub

    Private Sub BarButtonItem46_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem46.ItemClick
        chamar_formulario(20, 47, 0)
    End Sub

    Private Sub BarButtonItem51_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem51.ItemClick
        chamar_formulario(20, 50, 0)
    End Sub

    Private Sub BarButtonItem52_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem52.ItemClick
        chamar_formulario(20, 60, 0)
    End Sub

    Private Sub BarButtonItem92_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem92.ItemClick
        chamar_formulario(20, 70, 1)
    End Sub

    Private Sub BarButtonItem93_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem93.ItemClick
        chamar_formulario(20, 70, 2)
    End Sub

    Private Sub BarButtonItem54_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem54.ItemClick
        chamar_formulario(20, 80, 0)
    End Sub

    Private Sub BarButtonItem55_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem55.ItemClick
        chamar_formulario(20, 90, 0)
    End Sub

    Private Sub BarButtonItem56_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem56.ItemClick
        chamar_formulario(20, 100, 0)
    End Sub

    Private Sub BarButtonItem57_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem57.ItemClick
        chamar_formulario(20, 110, 0)
    End Sub

    Private Sub BarButtonItem58_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem58.ItemClick
        chamar_formulario(20, 115, 0)
    End Sub

    Private Sub BarButtonItem59_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem59.ItemClick
        chamar_formulario(20, 117, 0)
    End Sub

    Private Sub BarButtonItem60_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem60.ItemClick
        chamar_formulario(20, 120, 0)
    End Sub

    Private Sub BarButtonItem61_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem61.ItemClick
        chamar_formulario(20, 130, 0)
    End Sub

    Private Sub BarButtonItem62_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem62.ItemClick
        chamar_formulario(20, 140, 0)
    End Sub

    Private Sub BarButtonItem37_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem37.ItemClick
        chamar_formulario(30, 10, 0)
    End Sub

    Private Sub BarButtonItem38_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem38.ItemClick
        chamar_formulario(30, 20, 0)
    End Sub

    Private Sub BarButtonItem39_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem39.ItemClick
        chamar_formulario(30, 30, 0)
    End Sub

    Private Sub BarButtonItem63_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem63.ItemClick
        chamar_formulario(40, 10, 0)
    End Sub

    Private Sub BarButtonItem68_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem68.ItemClick
        chamar_formulario(40, 20, 0)
    End Sub

    Private Sub BarButtonItem69_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem69.ItemClick
        chamar_formulario(40, 40, 0)
    End Sub

    Private Sub BarButtonItem70_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem70.ItemClick
        chamar_formulario(40, 30, 0)
    End Sub

    Private Sub BarButtonItem71_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem71.ItemClick
        chamar_formulario(40, 50, 0)
    End Sub

    Private Sub BarButtonItem72_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem72.ItemClick
        chamar_formulario(40, 60, 0)
    End Sub

    Private Sub BarButtonItem73_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem73.ItemClick
        chamar_formulario(40, 70, 0)
    End Sub

    Private Sub BarButtonItem74_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem74.ItemClick
        chamar_formulario(40, 80, 0)
    End Sub

    ''' <summary>
    ''' Opening this screen is refused unless pausa_comunicacao is "S". The pause also stops the
    ''' timer and the manual button from exchanging data while this screen is open.
    ''' </summary>
    Private Sub BarButtonItem75_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem75.ItemClick

        If stLoja.pausa_comunicacao <> "S" Then
            mensagem("Atenção!", "Para fazer a carga total, o sistema deve estar em PAUSA NA COMUNICAÇÃO.")
            Exit Sub
        End If

        chamar_formulario(40, 90, 0)
    End Sub

    Private Sub BarButtonItem76_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem76.ItemClick
        chamar_formulario(40, 100, 0)
    End Sub

    Private Sub BarButtonItem77_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem77.ItemClick
        chamar_formulario(40, 110, 0)
    End Sub

    Private Sub BarButtonItem78_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem78.ItemClick
        chamar_formulario(40, 120, 0)
    End Sub

    Private Sub BarButtonItem26_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem26.ItemClick
        ' Handlers that send 0 as the first value include this one and the notice buttons further
        ' down.
        chamar_formulario(0, 10, 0)
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        chamar_formulario(0, 20, 0)
    End Sub

    ''' <summary>
    ''' Opens frmModelos directly instead of through chamar_formulario, after setting
    ''' stModelo.somentelistagem to True. The flag is not reset here after the dialog closes.
    ''' </summary>
    Private Sub BarButtonItem98_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem98.ItemClick
        stModelo.somentelistagem = True
        frmModelos.ShowDialog()
    End Sub

    Private Sub BarButtonItem27_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        chamar_formulario(0, 30, 0)
    End Sub

    ''' <summary>
    ''' BarButtonItem6 and BarButtonItem88 run the same close check. The form is disposed only when
    ''' that check returns True; otherwise it stays open.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        If fechar_sistema_tela_inicial() Then
            Me.Dispose()
        End If
    End Sub

    Private Sub BarButtonItem88_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem88.ItemClick
        If fechar_sistema_tela_inicial() Then
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Decides whether the form may close. Non-communicator machines always close. A communicator
    ''' run by a normal user must confirm; then a pause closes at once, and otherwise closing waits
    ''' for comunicacao_ao_fechar to return True. Under VELMEREX a pause closes at once, and
    ''' otherwise the user is asked whether to exchange first; answering no closes without an
    ''' exchange.
    ''' </summary>
    Function fechar_sistema_tela_inicial() As Boolean

        ' Starts as False, so any path that does not set it, such as a failed
        ' comunicacao_ao_fechar, keeps the form open.
        Dim xFechar As Boolean = False

        If stLoja.comunicador = "S" Then
            If stUsuario.descricao <> "VELMEREX" Then
                If Not confirma("Comunicador", "Este computador é o COMUNICADOR. Deseja realmente fechar ?") Then
                    Return False
                End If
                If stLoja.pausa_comunicacao = "S" Then
                    xFechar = True
                Else
                    ' When comunicacao_ao_fechar refuses because an exchange is running, xFechar
                    ' stays False and the function returns False.
                    If comunicacao_ao_fechar() Then
                        mensagem("Comunicação", "Comunicação Concluída. Sistema será fechado.")
                        xFechar = True
                    End If
                End If
            Else
                If stLoja.pausa_comunicacao = "S" Then
                    xFechar = True
                Else
                    If confirma("Comunicador", "Quer fazer comunicação antes de fechar ?") Then
                        If comunicacao_ao_fechar() Then
                            mensagem("Comunicação", "Comunicação Concluída. Sistema será fechado.")
                            xFechar = True
                        End If
                    Else
                        xFechar = True
                    End If
                End If
            End If
        Else
            xFechar = True
        End If

        Return xFechar

    End Function


    ''' <summary>
    ''' Manual exchange. A non-communicator computer leaves silently; a pause, a PROVISÓRIO user
    ''' type or a declined confirmation stop it with a message or quietly. Unlike the timer, this
    ''' handler does not consult stLoja.emcomunicacao or verifica_base_limpa before the exchange.
    ''' </summary>
    Private Sub cmdComunicacao_Click(sender As Object, e As EventArgs) Handles cmdComunicacao.Click


        If stLoja.comunicador <> "S" Then
            Exit Sub
        End If

        If stLoja.pausa_comunicacao = "S" Then
            mensagem("Atenção!", "Sistema em Pausa.")
            Exit Sub
        End If

        If stUsuario.descricaotipo = "PROVISÓRIO" Then
            mensagem("Atenção!", "Usuário inválido para comunicação.")
            Exit Sub
        End If

        If Not confirma("Comunicar", "Confirma comunicação com Retaguarda ?") Then
            Exit Sub
        End If

        ' VELMEREX is passed on so the exchange and the NFC-e update can run without prompts meant
        ' for a user.
        Dim xAuto As Boolean = False
        If stUsuario.descricao = "VELMEREX" Then
            xAuto = True
        End If

        ' Cleared so that only this exchange can enable the NFC-e update that follows.
        stNFCe.comunicacao = False
        comunicacao_upload_download(True, xAuto)

        If stNFCe.comunicacao Then
            If atualizacao_tabelas_nfce(xAuto) Then
                If Not apagar_atualizacao_nfce() Then
                    gravar_log("Não foi possível apagar as tabelas de configurações de NFC-e.")
                End If
            Else
                gravar_log("Não foi possível atualizar as configurações de NFC-e.")
            End If
        End If

        ' Repeats the refresh that a timer tick performs, so the queue bar, the notices and the
        ' server check reflect the new data at once instead of on the next tick.
        acerta_barra_fila()
        exibir_aviso_preco(verifica_alteracao_preco)
        exibir_aviso_transferencia(verifica_transferencia)
        exibir_aviso_pedidocliente(verifica_pedidocliente)
        exibir_aviso_vistartrocas(verifica_vistartrocas)
        exibir_aviso_nfependente(verifica_nfe)

        verifica_servidor_desatualizado()

    End Sub

    ''' <summary>
    ''' The notice buttons send 0 as the first value, each with its own second value.
    ''' </summary>
    Private Sub cmdAvisoTransferencia_Click(sender As Object, e As EventArgs) Handles cmdAvisoTransferencia.Click
        chamar_formulario(0, 50, 0)
    End Sub

    Private Sub cmdAvisoPedidoAberto_Click(sender As Object, e As EventArgs) Handles cmdAvisoPedidoAberto.Click
        chamar_formulario(0, 60, 0)
    End Sub

    Private Sub cmdVistarTrocas_Click(sender As Object, e As EventArgs) Handles cmdVistarTrocas.Click
        chamar_formulario(0, 70, 0)
    End Sub

    Private Sub cmdAvisoPreco_Click(sender As Object, e As EventArgs) Handles cmdAvisoPreco.Click
        chamar_formulario(0, 40, 0)
    End Sub

    ''' <summary>
    ''' Shows instructions only; it opens no screen and changes no state.
    ''' </summary>
    Private Sub cmdNotasPendentesEmissao_Click(sender As Object, e As EventArgs) Handles cmdNotasPendentesEmissao.Click
        Dim xMsg As String = "Acesse o LordaNor Retaguarda. Na aba 'Notas Fiscais', escolha a opção 'NF-e  Pendente' e emita as notas que estão aguardando emissão."
        mensagem("Notas Pendentes", xMsg)
    End Sub

    ''' <summary>
    ''' This link and BarButtonItem96 send the same triple, so both open the same screen.
    ''' </summary>
    Private Sub lblUsuario_HyperlinkClick(sender As Object, e As HyperlinkClickEventArgs) Handles lblUsuario.HyperlinkClick
        chamar_formulario(0, 80, 0)
    End Sub


    Private Sub BarButtonItem96_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem96.ItemClick
        chamar_formulario(0, 80, 0)
    End Sub

    ''' <summary>
    ''' A password change is allowed only for cod_tipo values of 50 and above, excluding 70.
    ''' Example: 49 and 70 are refused, while 50 and 80 open the dialog.
    ''' </summary>
    Private Sub BarButtonItem97_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem97.ItemClick

        'Verifica se pode alterar o usuário e senha
        If stUsuario.cod_tipo < 50 Then
            mensagem("Senha", "A senha deste usuário só pode ser alterada na RETAGUARDA.")
            Exit Sub
        End If

        If stUsuario.cod_tipo = 70 Then
            mensagem("Senha", "A senha deste usuário só pode ser alterada na RETAGUARDA.")
            Exit Sub
        End If

        ' The confirmation flag is cleared before the dialog so the success message depends only
        ' on what frmSenha sets during this call. trocainicial is set to True before the dialog
        ' opens.
        stUsuario.confirmaalterasenha = False
        stUsuario.trocainicial = True
        frmSenha.ShowDialog()

        If stUsuario.confirmaalterasenha Then
            mensagem("Atenção!", "Senha alterada com sucesso.")
        End If

    End Sub

    ''' <summary>
    ''' Every tick calls NFCe_ViradaOnOff with "on". This handler does not stop or reconfigure the
    ''' timer itself.
    ''' </summary>
    Private Sub TimerNFCeRetornaOnLine_Tick(sender As Object, e As EventArgs) Handles TimerNFCeRetornaOnLine.Tick

        NFCe_ViradaOnOff("on")
        Exit Sub

    End Sub

    Private Sub TimerNFCeTransmiteContingencia_Tick(sender As Object, e As EventArgs) Handles TimerNFCeTransmiteContingencia.Tick

        ' stNFCe.emcomunicacao guards resolver_contingencia, so a tick is skipped while a
        ' transmission started by this timer or by the offline button is running. The flag is
        ' cleared only after resolver_contingencia returns normally.
        If stNFCe.emcomunicacao Then Exit Sub
        stNFCe.emcomunicacao = True

        resolver_contingencia()

        stNFCe.emcomunicacao = False

    End Sub

    Private Sub fraNFCeCorrigir_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraNFCeCorrigir.CustomButtonClick

        ' The count is taken from the label's text. A label reading "0" means there is nothing to
        ' check, so the dialog is not opened.
        If lblOfflineerro.Text = "0" Then
            mensagem("Atenção!", "Não existe NFC-e para verificação.")
            Exit Sub
        End If

        frmNFCeCorrigirErroOffLine.ShowDialog()

    End Sub

    ''' <summary>
    ''' Manual send of offline NFC-e. It first checks the counter label, the busy flag and
    ''' verificar_se_offline, then runs resolver_contingencia under the same busy flag the timer
    ''' uses.
    ''' </summary>
    Private Sub fraNFCeOffLine_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles fraNFCeOffLine.CustomButtonClick

        If lblOffline.Text = "0" Then
            mensagem("Atenção!", "Não existem NFC-e Offline para envio.")
            Exit Sub
        End If

        ' The busy flag is checked before the offline test, so a running transmission is reported
        ' even when the system is also offline.
        If stNFCe.emcomunicacao Then
            mensagem("Atenção!", "Sistema está transmitidos as NFC-e Offline no momento.")
            Exit Sub
        End If

        If verificar_se_offline() Then
            mensagem("Atenção!", "Sistema está Offline no momento.")
            Exit Sub
        End If

        stNFCe.emcomunicacao = True

        resolver_contingencia()

        stNFCe.emcomunicacao = False

    End Sub

    ''' <summary>
    ''' Replace changes only the exact text "ModeloDF=1" and leaves the string as it is if that text
    ''' is absent. The result is stored back into the shared stNFCe.arquivoINI, so later users of
    ''' that setting see ModeloDF=0.
    ''' </summary>
    Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs)

        Dim xRetorno As Boolean = True

        stNFCe.arquivoINI = stNFCe.arquivoINI.Replace("ModeloDF=1", "ModeloDF=0")
        ' ACBr_PuxarNotasEmitidas runs only if ACBr_Inicializar returns True; otherwise a message
        ' is shown and the sub ends.
        xRetorno = ACBr_Inicializar("on", stNFCe.arquivoINI, True)
        If xRetorno Then
            ACBr_PuxarNotasEmitidas()
        Else
            mensagem("Atenção!", "Erro ao inicializar.")
            Exit Sub
        End If

        Exit Sub

    End Sub

End Class
End Namespace
