' Receives payment for a customer's open credit installments. It loads the installments,
' parameters and store data from a server call, recomputes days late and corrected values, lets
' the operator mark installments and enter one or more payment forms, then settles the
' installments on the server and records the receipt as a sale in the store database. Control
' moves in stages: Load fills dsTabelas and the local payment tables, navReceber validates the
' marked set and opens the payment frame, the SimpleButton handlers build
' DsCaixa.pagto_outras_operacoes, and navEfetivar settles, writes and prints. The marcar column of
' cred_parcelaaberto is the state every later stage rereads. If the local write fails after the
' server settlement, desfazer_recebimento_parcela asks the server to reverse it.
Imports DevExpress.XtraReports.UI
Imports DalreNix.webLordaNor

Namespace DalreNix
Public Class frmCredReceberParcela

    ''' <summary>
    ''' Holds every table returned by the server load: cred_parcelaaberto, cred_parametros,
    ''' datahoje, clientes, loja, lojaemissao and cred_faixajuros. carregar_dataset replaces the
    ''' whole object, so a reference taken before a reload points at the old instance.
    ''' </summary>
    Public dsTabelas As New DataSet

    ''' <summary>
    ''' Rows of venda_movimento whose IDmovimento is 'PC'. The first row's codigo becomes
    ''' cod_vendamovimento of the venda_cabec written when the receipt is committed.
    ''' </summary>
    Dim tbVendaMovimento As New DataTable
    ''' <summary>
    ''' Payment forms list. It is bound to VendapagtoBindingSource, and imprimir_comprovante uses it
    ''' to turn each cod_vendapagto into the description printed on the receipt.
    ''' </summary>
    Dim tbVendaPagto As New DataTable
    ''' <summary>
    ''' Loaded together with tbVendaPagto. An empty result makes carregar_tabelas_locais fail, and
    ''' Load then closes the form.
    ''' </summary>
    Dim tbVendaPagtoGrupo As New DataTable
    ''' <summary>
    ''' Amount still to be covered by payment forms. calcular_saldo sets it to calValor minus the
    ''' forms already added, and it is passed to the payment-form dialog. For example, 150.00 to
    ''' receive with 100.00 already entered leaves 50.00.
    ''' </summary>
    Public wn_saldo As Single

    ''' <summary>
    ''' Starts as the workstation date, but carregar_dataset overwrites it with the server date
    ''' stripped of its time.
    ''' </summary>
    Dim wd_datadehoje As Date = Today

    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' Adds the 0x200 class style to the window class. In the Win32 API this is CS_NOCLOSE, which
    ''' disables the title-bar close button. That leaves the Dispose calls in navSair, in a failed
    ''' load and after a completed receipt as the ways this code closes the form.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get

    End Property

    ''' <summary>
    ''' Starts in the selection stage: marking is allowed, and the payment frame and navEfetivar are
    ''' hidden. Either load failing disposes the form, since every later step indexes into tables
    ''' those loads fill.
    ''' </summary>
    Private Sub frmCredReceberParcela_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        navEfetivar.Visible = False
        GridView2.Columns("marcar").OptionsColumn.AllowEdit = True
        GridView2.Columns("marcar").OptionsColumn.AllowFocus = True

        fraRecebimento.Visible = False

        If carregar_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        If carregar_tabelas_locais() = False Then
            Me.Dispose()
            Exit Sub
        End If

        ' Takes the name from the first clients row. imprimir_comprovante later reuses this label
        ' text as the printed customer name.
        lblCliente.Text = dsTabelas.Tables("clientes").Rows(0)("nome")

        analise_valores_parcelas()

        ' With no open installments there is nothing to mark, so receiving is disabled instead of
        ' letting navReceber report an empty selection.
        If dsTabelas.Tables("cred_parcelaaberto").Rows.Count = 0 Then
            navReceber.Enabled = False
        Else
            navReceber.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fetches the customer's open installments and related tables for stCliente and stLoja, then
    ''' prepares them for the grid. It uses WebServiceLocal when wc_tipoacesso is 'D' and the SOAP
    ''' client at wc_cnWeb otherwise. It returns False after showing the error when the call throws
    ''' or returns no tables, and Load then disposes the form.
    ''' </summary>
    Public Function carregar_dataset() As Boolean

        ' Clearing first means a call that throws cannot leave tables from an earlier load in
        ' place; on success the whole object is replaced anyway.
        dsTabelas.Tables.Clear()

        Try

            Dim wn_x As Integer

            Rotinas.exibir_aguardando()

            If wc_tipoacesso = "D" Then
                dsTabelas = WebServiceLocal.frmCredCarregaParcelasAbertoCliente(wn_wregcliente, stCliente.codigo, stLoja.codigo)
            Else

                Dim TwsLordaNor As New ServiceNVSoapClient
                TwsLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)

                dsTabelas = TwsLordaNor.frmCredCarregaParcelasAbertoCliente(wn_wregcliente, stCliente.codigo, stLoja.codigo)
                ' Abort closes the client channel immediately once the data set has been received;
                ' the client object is not reused.
                TwsLordaNor.Abort()

            End If

            ' Closed here before any check, so the failure path below also leaves it closed. The
            ' Catch repeats the call for exceptions thrown before this line.
            Rotinas.fechar_aguardando()

            If dsTabelas.Tables.Count = 0 Then
                Rotinas.erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' The server's date, not the workstation clock, is taken as today; data_sem_hora drops
            ' the time part.
            wd_datadehoje = dsTabelas.Tables("datahoje").Rows(0)("hoje")
            wd_datadehoje = Rotinas.data_sem_hora(wd_datadehoje)

            For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

                With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)
                    ' Translates protesto codes into the text shown in descricaoprotesto. Code 1
                    ' clears it, and codes 2 and 3 name blocked and released protest; any other
                    ' value keeps what the server sent. Code 2 is also what navReceber refuses to
                    ' receive.
                    Select Case .Item("protesto")
                        Case 1
                            .Item("descricaoprotesto") = ""
                        Case 2
                            .Item("descricaoprotesto") = "Protesto - Bloqueado"
                        Case 3
                            .Item("descricaoprotesto") = "Protesto - Liberado"
                    End Select
                End With

            Next

            ' Binds only after the descriptions are set, so the grid receives the finished rows.
            ParcelasabertoBindingSource.DataSource = dsTabelas.Tables("cred_parcelaaberto")


            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try

    End Function


    ''' <summary>
    ''' Loads from the store database the payment movement, payment forms and payment groups used to
    ''' record the receipt. Any empty table or exception shows an error and returns False, which
    ''' makes Load dispose the form.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean

        tbVendaMovimento.Rows.Clear()
        tbVendaPagto.Rows.Clear()
        tbVendaPagtoGrupo.Rows.Clear()

        Try

            Rotinas.exibir_aguardando()


            ' Only the movement with IDmovimento 'PC' is wanted; its codigo is what navEfetivar
            ' writes to venda_cabec.
            tbVendaMovimento = RotinasDados.carrega_cadastro_query("select * from venda_movimento where IDmovimento='PC'")

            tbVendaPagto = RotinasDados.carrega_cadastro_padrao("venda_pagto", "codigo", "")
            tbVendaPagtoGrupo = RotinasDados.carrega_cadastro_padrao("venda_pagtogrupo", "codigo", "")

            Rotinas.fechar_aguardando()

            If Rotinas.tb_Vazia(tbVendaMovimento) Or Rotinas.tb_Vazia(tbVendaPagto) Or Rotinas.tb_Vazia(tbVendaPagtoGrupo) Then
                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False
            End If

            If tbVendaMovimento.Rows.Count = 0 Then
                Rotinas.erro_comum("Não existe a Forma de Pagamento PARCELA CREDIÁRIO cadastrada.")
                Return False
            End If

            VendapagtoBindingSource.DataSource = tbVendaPagto


            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Recomputes the whole open-installment table through atualizar_valores_parcelas and always
    ''' returns True.
    ''' </summary>
    Public Function analise_valores_parcelas() As Boolean

        atualizar_valores_parcelas(dsTabelas.Tables("cred_parcelaaberto"))

        Return True

    End Function
    ''' <summary>
    ''' Sets diasatraso and valorcorrigido on every row of tbParcelas. The fine, the fine days and
    ''' the counting start come from the first cred_parametros row. They are passed unchanged,
    ''' together with each row's status, days late, value and release flags and the cred_faixajuros
    ''' table, to cred_rotinas.calcula_juros_parcela, whose result becomes valorcorrigido.
    ''' </summary>
    Public Function atualizar_valores_parcelas(ByVal tbParcelas As DataTable) As Boolean

        Dim wn_multa As Single = dsTabelas.Tables("cred_parametros").Rows(0)("vlmulta")
        Dim wn_diasmulta As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("vldiasmulta")
        Dim wn_inicioconta As Integer = dsTabelas.Tables("cred_parametros").Rows(0)("vliniciocontagem")


        Dim wn_juros As Single = 0
        Dim wn_atraso As Integer = 0

        Dim wn_x As Integer
        For wn_x = 0 To tbParcelas.Rows.Count - 1

            With tbParcelas.Rows(wn_x)

                ' Days late run from the due date to the server's datahoje value. An installment
                ' due on the 10th with today the 15th gives 5. One not yet due gives a negative
                ' count, which is clamped to 0.
                wn_atraso = DateDiff(DateInterval.Day, .Item("dtvencimento"), dsTabelas.Tables("datahoje").Rows(0)("hoje"))
                If wn_atraso < 0 Then wn_atraso = 0

                .Item("diasatraso") = wn_atraso

                ' A nonzero valorprotesto replaces the computed amount entirely, so a protested
                ' installment is charged exactly that value with no fine or interest added here.
                If .Item("valorprotesto") = 0 Then

                    wn_juros = cred_rotinas.calcula_juros_parcela(.Item("codstatus"), .Item("diasatraso"), .Item("valor"), wn_multa, wn_diasmulta, wn_inicioconta, .Item("liberamulta"), .Item("liberajuros"), dsTabelas.Tables("cred_faixajuros"))
                    .Item("valorcorrigido") = wn_juros

                Else

                    .Item("valorcorrigido") = .Item("valorprotesto")

                End If

            End With

        Next

        Return True

    End Function
    ''' <summary>
    ''' Validates the marked installments and moves the form to the payment stage. The amount to
    ''' receive is the sum of valorcorrigido over the marked rows, rounded to 2 places.
    ''' </summary>
    Private Sub navReceber_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navReceber.LinkClicked

        Dim wn_x As Integer
        Dim wn_valor As Single = 0

        For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                ' A single marked installment with protesto 2 cancels the whole action, even when
                ' the other marked rows could be received.
                If .Item("marcar") = True Then
                    wn_valor = wn_valor + .Item("valorcorrigido")

                    If .Item("protesto") = 2 Then
                        Rotinas.mensagem("Atenção!", "Parcelas com bloqueio de protesto não podem ser recebidas.")
                        Exit Sub
                    End If

                End If

            End With

        Next

        wn_valor = Math.Round(wn_valor, 2)

        ' A total of zero or less counts as no selection; with nothing marked the sum stays 0.
        If wn_valor <= 0 Then
            Rotinas.mensagem("Atenção!", "Não foi selecionada nenhuma parcela para recebimento.")
            Exit Sub
        End If

        ' Runs only after the protest and empty checks, so the skip rule is tested on a selection
        ' that is otherwise acceptable.
        If verificar_pulo_parcela() = False Then
            Exit Sub
        End If

        ' From here the marked set is frozen. navEfetivar, the printing and
        ' desfazer_recebimento_parcela reread marcar, so changing it after the total is shown
        ' would settle and print installments other than those the amount was computed from.
        GridView2.Columns("marcar").OptionsColumn.AllowEdit = False
        GridView2.Columns("marcar").OptionsColumn.AllowFocus = False

        fraRecebimento.Visible = True

        navReceber.Visible = False
        navEfetivar.Visible = True

        ' calValor holds the amount to receive. The rounding buttons may change it, and
        ' navEfetivar requires the payment forms to add up to it exactly.
        calValor.Value = wn_valor
        lblValor.Text = "Valor a Receber: R$ " & Format(wn_valor, "n2")

        ' Each entry into the payment stage starts with no payment forms and with printing, rather
        ' than preview, selected.
        DsCaixa.pagto_outras_operacoes.Rows.Clear()
        chKImprimir.Checked = False

    End Sub
    ''' <summary>
    ''' Rejects a selection that skips installments within a contract. For each ncontrato it finds
    ''' the row index of the first unmarked installment and of the last marked one. If an unmarked
    ''' row comes before a marked row of the same contract, it shows a message and returns False.
    ''' Row positions in cred_parcelaaberto are taken as the installment order.
    ''' </summary>
    Public Function verificar_pulo_parcela() As Boolean

        ' Holds one row per distinct contract: its number, the index of its first unmarked row and
        ' the index of its last marked row.
        Dim tbcontrato As New DataTable
        tbcontrato.Columns.Add("ncontrato", GetType(String))
        tbcontrato.Columns.Add("primeiradesmarcada", GetType(Integer))
        tbcontrato.Columns.Add("ultmimamarcada", GetType(Integer))

        Dim wn_x, wn_f As Integer
        Dim wl_achou As Boolean

        ' The first pass only collects the distinct contract numbers, found by linear search, in
        ' the order they first appear.
        For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                wl_achou = False
                For wn_f = 0 To tbcontrato.Rows.Count - 1
                    If .Item("ncontrato") = tbcontrato.Rows(wn_f).Item("ncontrato") Then
                        wl_achou = True
                        Exit For
                    End If
                Next
                If wl_achou = False Then
                    tbcontrato.Rows.Add()
                    tbcontrato.Rows(tbcontrato.Rows.Count - 1)("ncontrato") = .Item("ncontrato")
                    tbcontrato.Rows(tbcontrato.Rows.Count - 1)("ultmimamarcada") = 0
                End If

            End With

        Next

        Dim wn_pulo As Integer
        Dim wn_marcada As Integer

        verificar_pulo_parcela = True

        For wn_f = 0 To tbcontrato.Rows.Count - 1

            ' 10000 stands for no unmarked row. When a contract is fully marked, the comparison at
            ' the end therefore cannot refuse it.
            wn_pulo = 10000
            For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

                With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                    If .Item("marcar") = False And .Item("ncontrato") = tbcontrato.Rows(wn_f).Item("ncontrato") Then
                        wn_pulo = wn_x
                        Exit For
                    End If

                End With

            Next

            tbcontrato.Rows(wn_f)("primeiradesmarcada") = wn_pulo

        Next

        For wn_f = 0 To tbcontrato.Rows.Count - 1

            ' Defaults to 0 when the contract has no marked row. Since any real index is at least
            ' 0, the final test cannot refuse that contract.
            wn_marcada = 0
            For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

                With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                    If .Item("marcar") = True And .Item("ncontrato") = tbcontrato.Rows(wn_f).Item("ncontrato") Then
                        wn_marcada = wn_x
                    End If

                End With

            Next

            tbcontrato.Rows(wn_f)("ultmimamarcada") = wn_marcada

        Next

        For wn_f = 0 To tbcontrato.Rows.Count - 1

            With tbcontrato.Rows(wn_f)

                ' Example: a contract whose installments are at rows 3, 4 and 5, with 3 and 5
                ' marked and 4 unmarked, gives first unmarked 4 and last marked 5. Since 4 < 5,
                ' the selection is refused. Marking 3 and 4 gives 5 and 4, which passes.
                If .Item("primeiradesmarcada") < .Item("ultmimamarcada") Then
                    Rotinas.mensagem("Atenção!", "Não é permitido receber parcelas futuras de um mesmo contrato. Receber antes as parcelas com vencimento mais próximo.")
                    verificar_pulo_parcela = False
                    Exit For
                End If

            End With

        Next

    End Function
    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        ' Closes without any server or database call; payment forms entered so far are discarded
        ' with the form.
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Adds a payment form for the remaining balance. calcular_saldo must succeed and leave a
    ''' nonzero balance. frmEscolherFormaPagto reads its inputs from stEscolherForma and reports
    ''' back through the same structure, so these fields are reset before each call.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If calcular_saldo() = False Then
            Exit Sub
        End If

        If wn_saldo = 0 Then
            Rotinas.mensagem("Atenção!", "Não existe saldo a receber.")
            Exit Sub
        End If

        stEscolherForma.codunico = 0
        stEscolherForma.captionbotao = "Receber"
        stEscolherForma.confirma = False
        stEscolherForma.nomeform = Me.Name
        stEscolherForma.valorsaldo = wn_saldo
        stEscolherForma.mostrartroco = True
        stEscolherForma.NSU = ""
        stEscolherForma.TEF = False
        stEscolherForma.codigobandeira = ""

        frmEscolherFormaPagto.ShowDialog()

        ' Only a confirmed dialog adds a row. incluir_forma reads the group, form, count, value,
        ' NSU, TEF flag and card brand code from stEscolherForma.
        If stEscolherForma.confirma = True Then
            incluir_forma()
        End If

    End Sub
    ''' <summary>
    ''' Computes wn_saldo as calValor minus the sum of the payment forms, both rounded to 2 places,
    ''' and refuses when the forms already exceed calValor. Example: calValor 150.00 with forms of
    ''' 100.00 and 30.00 gives a balance of 20.00; forms totalling 160.00 make it return False.
    ''' </summary>
    Public Function calcular_saldo() As Boolean

        Dim wn_soma As Single

        wn_soma = somatoria_formas()
        wn_soma = Math.Round(wn_soma, 2)
        calValor.Value = Math.Round(calValor.Value, 2)

        If wn_soma > calValor.Value Then
            Rotinas.mensagem("Atenção!", "Valor total do lançamento está menor que a somatória das formas.")
            Return False
        End If

        wn_saldo = calValor.Value - wn_soma
        wn_saldo = Math.Round(wn_saldo, 2)
        Return True

    End Function

    ''' <summary>
    ''' Adds valor over every row of DsCaixa.pagto_outras_operacoes and rounds the sum to 2 places.
    ''' It also rounds calValor.Value in place, so a caller comparing against calValor afterwards
    ''' compares two 2-place values.
    ''' </summary>
    Public Function somatoria_formas() As Single

        Dim wn_x As Integer
        Dim wn_soma As Single = 0

        For wn_x = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
            With DsCaixa.pagto_outras_operacoes(wn_x)
                wn_soma = wn_soma + .Item("valor")
            End With
        Next

        wn_soma = Math.Round(wn_soma, 2)
        calValor.Value = Math.Round(calValor.Value, 2)

        Return (wn_soma)

    End Function
    ''' <summary>
    ''' Appends the form chosen in the dialog to pagto_outras_operacoes. Group 1 is accepted only
    ''' once: if a row with cod_vendapagtogrupo 1 already exists, nothing is added and False is
    ''' returned. Other groups may repeat.
    ''' </summary>
    Public Function incluir_forma() As Boolean

        Dim wn_x As Integer

        If stEscolherForma.cod_grupo = 1 Then
            For wn_x = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1
                With DsCaixa.pagto_outras_operacoes.Rows(wn_x)
                    If .Item("cod_vendapagtogrupo") = 1 Then
                        Rotinas.mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")
                        Return False
                    End If
                End With
            Next
        End If

        DsCaixa.pagto_outras_operacoes.Rows.Add()

        With DsCaixa.pagto_outras_operacoes.Rows(DsCaixa.pagto_outras_operacoes.Rows.Count - 1)
            .Item("cod_vendapagtogrupo") = stEscolherForma.cod_grupo
            .Item("cod_vendapagto") = stEscolherForma.cod_forma
            .Item("qtde") = stEscolherForma.parcelas
            .Item("valor") = stEscolherForma.valor
            .Item("NSU") = stEscolherForma.NSU
            .Item("TEF") = stEscolherForma.TEF
            .Item("codbandeira") = stEscolherForma.codigobandeira
        End With

        Return True


    End Function

    ''' <summary>
    ''' Deletes the payment form selected in GridView1 after confirmation. A TEF row only produces a
    ''' warning; the deletion still goes ahead if the operator confirms.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If Rotinas.linha_valida(GridView1) = False Then
            Exit Sub
        End If

        If DsCaixa.pagto_outras_operacoes.Rows(Rotinas.wn_linhadev(GridView1)).Item("TEF") = True Then
            Rotinas.mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If

        Dim wn_valor As Single = DsCaixa.pagto_outras_operacoes.Rows(Rotinas.wn_linhadev(GridView1)).Item("valor")

        If Rotinas.confirma("Excluir", "Pode excluir o pagamento de R$ " & Format(wn_valor, "n2") & " ?") = False Then
            Exit Sub
        End If

        Try
            DsCaixa.pagto_outras_operacoes.Rows(Rotinas.wn_linhadev(GridView1)).Delete()
            ' AcceptChanges removes the deleted row from the table at once. Without it the row
            ' would stay in the Deleted state, and the loops that read valor from every row by
            ' index would throw on it.
            DsCaixa.pagto_outras_operacoes.AcceptChanges()
        Catch ex As Exception
            Rotinas.erro_comum(Err.Description)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Commits the receipt. The payment forms must add up exactly to calValor and the operator must
    ''' confirm. The server then settles the installments, and only after that does the store
    ''' database record a venda_cabec with its payments, one venda_baixacrediario row per settled
    ''' installment and one venda_fila entry, all in one transaction.
    ''' </summary>
    Private Sub navEfetivar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navEfetivar.LinkClicked

        Dim wn_somaformas As Single
        wn_somaformas = somatoria_formas()

        If wn_somaformas <> calValor.Value Then
            Rotinas.mensagem("Atenção!", "Valor total do lançamento está diferente que a somatória das formas.")
            Exit Sub
        End If

        If Rotinas.confirma("Salvar", "Confirma Recebimento ?") = False Then
            Exit Sub
        End If

        Dim wt_parcelaretornada As New DataTable
        ' The server settlement runs before anything is written locally. A returned table with no
        ' columns means it failed, and the receipt stops here with nothing recorded in the store
        ' database. If the local write below fails, desfazer_recebimento_parcela reopens the
        ' installments on the server.
        wt_parcelaretornada = efetivar_recebimento_parcela()

        If wt_parcelaretornada.Columns.Count = 0 Then
            Exit Sub
        End If

        'GRAVAR BANCO LOJA

        Dim wn_x As Integer
        ' The note lists every marked installment as ' - CONTRATO: <ncontrato> - PARCELA:
        ' <descrparcela>' after the fixed prefix. Mid keeps the first 150 characters, so the tail
        ' of a long selection is dropped.
        Dim wc_obs As String = "PG.CREDIÁRIO"

        For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                If .Item("marcar") = True Then
                    wc_obs = wc_obs & " - CONTRATO: " & .Item("ncontrato") & " - PARCELA: " & .Item("descrparcela")
                End If

            End With

        Next

        wc_obs = Mid(wc_obs, 1, 150)

        Dim cmGravarVendaCabec As New SqlClient.SqlCommand
        cmGravarVendaCabec.Connection = cnLoja
        ' Status 2, chaveretaguarda 0 and bccomissao 0 are fixed in the SQL text. The trailing
        ' select returns the identity generated by this insert in the same scope, which
        ' ExecuteScalar reads.
        cmGravarVendaCabec.CommandText = "insert into venda_cabec (cod_vendatipo,cod_vendamovimento,cod_usuario,cod_vendedor,cod_pedido,cod_caixaloja,cod_estacao,data,hora,vldesconto,vlliquido,obs,cod_status,chaveretaguarda,bccomissao) values (@pcod_vendatipo,@pcod_vendamovimento,@pcod_usuario,@pcod_vendedor,@pcod_pedido,@pcod_caixaloja,@pcod_estacao,@pdata,@phora,@pvldesconto,@pvlliquido,@pobs,2,0,0); select cast(scope_identity() as int)"
        cmGravarVendaCabec.Parameters.Add("pcod_vendatipo", SqlDbType.Int)
        cmGravarVendaCabec.Parameters.Add("pcod_vendamovimento", SqlDbType.Int)
        cmGravarVendaCabec.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmGravarVendaCabec.Parameters.Add("pcod_vendedor", SqlDbType.Int)
        cmGravarVendaCabec.Parameters.Add("pcod_pedido", SqlDbType.Int)
        cmGravarVendaCabec.Parameters.Add("pcod_caixaloja", SqlDbType.Int)
        cmGravarVendaCabec.Parameters.Add("pcod_estacao", SqlDbType.VarChar)
        cmGravarVendaCabec.Parameters.Add("pdata", SqlDbType.Date)
        cmGravarVendaCabec.Parameters.Add("phora", SqlDbType.VarChar)
        cmGravarVendaCabec.Parameters.Add("pvldesconto", SqlDbType.Decimal)
        cmGravarVendaCabec.Parameters.Add("pvlliquido", SqlDbType.Decimal)
        cmGravarVendaCabec.Parameters.Add("pobs", SqlDbType.VarChar)


        ' Sale type 5, with seller and order both 0. The date comes from
        ' stMensagemCaixa.data_operacao rather than from the clock.
        cmGravarVendaCabec.Parameters("pcod_vendatipo").Value = 5
        cmGravarVendaCabec.Parameters("pcod_vendamovimento").Value = tbVendaMovimento.Rows(0).Item("codigo")
        cmGravarVendaCabec.Parameters("pcod_usuario").Value = stUsuario.codigo
        cmGravarVendaCabec.Parameters("pcod_vendedor").Value = 0
        cmGravarVendaCabec.Parameters("pcod_pedido").Value = 0
        cmGravarVendaCabec.Parameters("pcod_caixaloja").Value = stLoja.codigocaixa
        cmGravarVendaCabec.Parameters("pcod_estacao").Value = stLoja.estacao
        cmGravarVendaCabec.Parameters("pdata").Value = stMensagemCaixa.data_operacao
        cmGravarVendaCabec.Parameters("phora").Value = Rotinas.hora_minuto_segundo
        cmGravarVendaCabec.Parameters("pvldesconto").Value = 0
        ' The net value is calValor, possibly rounded by the buttons, which the check at the top
        ' has already matched against the sum of the payment forms.
        cmGravarVendaCabec.Parameters("pvlliquido").Value = calValor.Value
        cmGravarVendaCabec.Parameters("pobs").Value = wc_obs

        ' Parameters are declared once here and refilled for each payment row inside the loop.
        Dim cmGravarPagtos As New SqlClient.SqlCommand
        cmGravarPagtos.Connection = cnLoja
        cmGravarPagtos.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"
        cmGravarPagtos.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmGravarPagtos.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
        cmGravarPagtos.Parameters.Add("pvalor", SqlDbType.Decimal)
        cmGravarPagtos.Parameters.Add("pparcelas", SqlDbType.Int)
        cmGravarPagtos.Parameters.Add("pNSU", SqlDbType.VarChar)
        cmGravarPagtos.Parameters.Add("pTEF", SqlDbType.Bit)
        cmGravarPagtos.Parameters.Add("pcodbandeira", SqlDbType.VarChar)

        Dim cmGravarBaixa As New SqlClient.SqlCommand
        cmGravarBaixa.Connection = cnLoja
        cmGravarBaixa.CommandText = "insert into venda_baixacrediario (cod_venda,cod_parcela) values (@pcod_venda,@pcod_parcela)"
        cmGravarBaixa.Parameters.Add("pcod_venda", SqlDbType.Int)
        cmGravarBaixa.Parameters.Add("pcod_parcela", SqlDbType.Int)

        Dim cmGravarFila As New SqlClient.SqlCommand
        cmGravarFila.Connection = cnLoja
        cmGravarFila.CommandText = "insert into venda_fila (tiporegistro,chave) values (@ptiporegistro,@pchave)"
        cmGravarFila.Parameters.Add("ptiporegistro", SqlDbType.Int)
        cmGravarFila.Parameters.Add("pchave", SqlDbType.Int)
        ' Every queue entry written here uses tiporegistro 3, with the new venda_cabec code as its
        ' key.
        cmGravarFila.Parameters("ptiporegistro").Value = 3

        Dim StrConMovimento As SqlClient.SqlTransaction

        Dim wn_codvendacab, wn_codvendapagto As Integer
        ' wl_gravou becomes True only after Commit. The outer Catch uses it to tell a failure
        ' before commit, which undoes the server settlement, from one after it, which keeps the
        ' settlement.
        Dim wl_gravou As Boolean = False

        wn_codvendacab = 0
        wn_codvendapagto = 0

        ' Opening the connection and starting the transaction happen before any write; a failure
        ' here leaves the store database untouched, and the server settlement is undone.
        Try

            Rotinas.abrir_cnSQL(cnLoja)

            StrConMovimento = cnLoja.BeginTransaction

            cmGravarVendaCabec.Transaction = StrConMovimento
            cmGravarPagtos.Transaction = StrConMovimento
            cmGravarBaixa.Transaction = StrConMovimento
            cmGravarFila.Transaction = StrConMovimento

        Catch ex As Exception
            Rotinas.fechar_cn(cnLoja)
            Rotinas.erro_comum(Err.Description)
            desfazer_recebimento_parcela(wt_parcelaretornada)
            Exit Sub
        End Try

        Try

            ' The insert returns the venda_cabec code it generated, the key for all payment,
            ' settlement and queue rows.
            wn_codvendacab = cmGravarVendaCabec.ExecuteScalar

            With DsCaixa

                For wn_x = 0 To .pagto_outras_operacoes.Rows.Count - 1

                    With .pagto_outras_operacoes.Rows(wn_x)

                        cmGravarPagtos.Parameters("pcod_venda").Value = wn_codvendacab
                        cmGravarPagtos.Parameters("pcod_vendapagto").Value = .Item("cod_vendapagto")

                        cmGravarPagtos.Parameters("pvalor").Value = .Item("valor")
                        cmGravarPagtos.Parameters("pparcelas").Value = .Item("qtde")
                        cmGravarPagtos.Parameters("pNSU").Value = .Item("NSU")
                        cmGravarPagtos.Parameters("pTEF").Value = .Item("TEF")
                        cmGravarPagtos.Parameters("pcodbandeira").Value = .Item("codbandeira")

                        cmGravarPagtos.ExecuteNonQuery()

                    End With

                Next

            End With

            ' wt_parcelaretornada is the table efetivar_recebimento_parcela built from the marked
            ' rows, so each codigo here is a cred_parcelaaberto codigo_parcela.
            For wn_x = 0 To wt_parcelaretornada.Rows.Count - 1

                With wt_parcelaretornada.Rows(wn_x)

                    cmGravarBaixa.Parameters("pcod_venda").Value = wn_codvendacab
                    cmGravarBaixa.Parameters("pcod_parcela").Value = .Item("codigo")
                    cmGravarBaixa.ExecuteNonQuery()

                End With

            Next

            cmGravarFila.Parameters("pchave").Value = wn_codvendacab
            cmGravarFila.ExecuteNonQuery()

            ' After Commit the transaction's Connection becomes Nothing, which is what the outer
            ' Catch checks before calling Rollback.
            StrConMovimento.Commit()
            wl_gravou = True
            Rotinas.fechar_cn(cnLoja)

            ' Runs after the connection is closed and outside the transaction. An exception from
            ' it reaches the outer Catch with wl_gravou True, so the saved sale and the server
            ' settlement both stay.
            Call RotinasDados.acerta_barra_fila()

            ' Printing errors are swallowed, so a printer problem cannot reach the outer Catch
            ' after the commit; the printing functions also catch their own exceptions.
            Try

                ' When imppagtolojaseparado is False, one receipt covers all marked installments
                ' and lists the payment forms. When it is True, one receipt is printed for each
                ' marked installment.
                If dsTabelas.Tables("cred_parametros").Rows(0).Item("imppagtolojaseparado") = False Then
                    imprimir_comprovante()
                Else
                    For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

                        With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                            If .Item("marcar") = True Then
                                imprimir_comprovante_separado(wn_x)
                            End If

                        End With

                    Next
                End If

            Catch ex As Exception


            End Try

            ' The form closes only on this path, after a committed receipt; every failure above
            ' leaves it open with the payment forms still entered.
            Me.Dispose()

        Catch ex As Exception

            ' The local inserts are rolled back (a dropped connection has already discarded them),
            ' and the server settlement made by efetivar_recebimento_parcela is undone unless the
            ' sale was already committed.
            If StrConMovimento.Connection IsNot Nothing Then StrConMovimento.Rollback()
            Rotinas.fechar_cn(cnLoja)
            Rotinas.erro_comum(Err.Description)
            If Not wl_gravou Then desfazer_recebimento_parcela(wt_parcelaretornada)
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Builds a 'parcela' table and a 'contrato' table from the marked rows and sends both to
    ''' frmCredBaixarParcela, by the same local or SOAP route as the load. The 'parcela' table holds
    ''' codigo_parcela, interest, amount paid and this store's code; the 'contrato' table holds the
    ''' distinct codigo_contrato values. On success it returns the 'parcela' table. On any failure
    ''' it returns that table with all columns removed, which is the signal navEfetivar checks. The
    ''' server's reply is read only for vf and mensagem.
    ''' </summary>
    Public Function efetivar_recebimento_parcela() As DataTable

        Dim wl_conectou As Boolean = True
        Dim wt_parcelaretornada As New DataTable

        Dim tbParcelasBaixar As New DataTable("parcela")
        tbParcelasBaixar.Columns.Add("codigo", GetType(Integer))
        tbParcelasBaixar.Columns.Add("vljuros", GetType(Single))
        tbParcelasBaixar.Columns.Add("vlpago", GetType(Single))
        tbParcelasBaixar.Columns.Add("codlojapagto", GetType(Integer))

        Dim tbContratos As New DataTable("contrato")
        tbContratos.Columns.Add("codigo", GetType(Integer))

        Dim wn_x, wn_j As Integer
        Dim wn_juros As Single
        Dim wl_achou As Boolean

        For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                If .Item("marcar") = True Then

                    wn_juros = 0
                    ' Interest is the difference between the corrected and original value. A valor
                    ' of 100.00 and valorcorrigido of 102.50 give vljuros 2.50 and vlpago 102.50;
                    ' equal values leave vljuros at 0.
                    If .Item("valor") <> .Item("valorcorrigido") Then
                        wn_juros = Math.Round(.Item("valorcorrigido") - .Item("valor"), 2)
                    End If

                    tbParcelasBaixar.Rows.Add()
                    tbParcelasBaixar.Rows(tbParcelasBaixar.Rows.Count - 1)("codigo") = .Item("codigo_parcela")
                    tbParcelasBaixar.Rows(tbParcelasBaixar.Rows.Count - 1)("vljuros") = wn_juros
                    tbParcelasBaixar.Rows(tbParcelasBaixar.Rows.Count - 1)("vlpago") = Math.Round(.Item("valorcorrigido"), 2)
                    tbParcelasBaixar.Rows(tbParcelasBaixar.Rows.Count - 1)("codlojapagto") = stLoja.codigo

                    wl_achou = False
                    ' The linear search keeps each contract once, even when several of its
                    ' installments are marked.
                    For wn_j = 0 To tbContratos.Rows.Count - 1
                        If .Item("codigo_contrato") = tbContratos.Rows(wn_j).Item("codigo") Then
                            wl_achou = True
                            Exit For
                        End If
                    Next
                    If wl_achou = False Then
                        tbContratos.Rows.Add()
                        tbContratos.Rows(tbContratos.Rows.Count - 1)("codigo") = .Item("codigo_contrato")
                    End If

                End If

            End With

        Next


        If wc_tipoacesso = "D" Then

            Try
                Rotinas.exibir_aguardando()
                wt_parcelaretornada = WebServiceLocal.frmCredBaixarParcela(wn_wregcliente, tbParcelasBaixar, tbContratos)
            Catch ex As Exception
                wl_conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try

        Else

            Try

                Rotinas.exibir_aguardando()

                Dim TwsLordaNor As New ServiceNVSoapClient
                TwsLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wt_parcelaretornada = TwsLordaNor.frmCredBaixarParcela(wn_wregcliente, tbParcelasBaixar, tbContratos)
                TwsLordaNor.Abort()

            Catch ex As Exception
                wl_conectou = False
            Finally
                Rotinas.fechar_aguardando()
            End Try


        End If

        ' A thrown call leaves wl_conectou False. The message appears after the Finally block has
        ' already called fechar_aguardando.
        If wl_conectou = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível conectar Servidor.")
            tbParcelasBaixar.Columns.Clear()
            Return tbParcelasBaixar
        End If

        ' The first row of the server's reply carries the outcome: vf False means the server
        ' refused, and its mensagem is shown.
        If wt_parcelaretornada.Rows(0)("vf") = False Then
            Rotinas.erro_comum(wt_parcelaretornada.Rows(0)("mensagem"))
            tbParcelasBaixar.Columns.Clear()
            Return tbParcelasBaixar
        End If

        Return tbParcelasBaixar

    End Function

    ''' <summary>
    ''' Reopens on the server the installments efetivar_recebimento_parcela settled (tbParcelas),
    ''' with their contracts, when the local sale could not be written.
    ''' </summary>
    Public Sub desfazer_recebimento_parcela(ByVal tbParcelas As DataTable)

        ' The contracts are taken again from the marked rows, one entry for each marked
        ' installment.
        Dim tbContratos As New DataTable("contrato")
        tbContratos.Columns.Add("codigo", GetType(Integer))

        For wn_x As Integer = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1
            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)
                If .Item("marcar") = True Then tbContratos.Rows.Add(.Item("codigo_contrato"))
            End With
        Next

        Dim wt_retorno As New DataTable
        ' Any exception from either route is swallowed. wt_retorno then stays an empty table, the
        ' check below reports the failure, and the caller continues to its own Exit Sub.
        Try
            If wc_tipoacesso = "D" Then
                wt_retorno = WebServiceLocal.frmCredEstornarParcelasBaixadas(wn_wregcliente, tbParcelas, tbContratos)
            Else
                Dim TwsLordaNor As New ServiceNVSoapClient
                TwsLordaNor.Endpoint.Address = New System.ServiceModel.EndpointAddress(wc_cnWeb)
                wt_retorno = TwsLordaNor.frmCredEstornarParcelasBaixadas(wn_wregcliente, tbParcelas, tbContratos)
                TwsLordaNor.Abort()
            End If
        Catch ex As Exception
        End Try

        ' OrElse keeps vf from being read when the reply has no rows.
        If wt_retorno.Rows.Count = 0 OrElse wt_retorno.Rows(0)("vf") = False Then
            Rotinas.mensagem("Atenção!", "Não foi possível desfazer a baixa das parcelas no Servidor.")
        End If

    End Sub

    ''' <summary>
    ''' Builds a single receipt from rptPagtoParcela01 bound to a dsCrediario, then prints it or,
    ''' when chKImprimir is checked, previews it. The store header comes from the first loja row and
    ''' the customer from lblCliente and clientes. There is one carne01 row per marked installment
    ''' and one formaspagamento row per payment form. Exceptions show a printer message, and it
    ''' always returns True.
    ''' </summary>
    Public Function imprimir_comprovante() As Boolean

        Try

            Dim wc_razao, wc_logradouro, wc_bairro, wc_complemento, wc_cnpj, wc_telefone As String


            wc_razao = ""
            wc_logradouro = ""
            wc_bairro = ""
            wc_complemento = ""
            wc_cnpj = ""
            wc_telefone = ""

            With dsTabelas.Tables("loja").Rows(0)

                wc_razao = .Item("razaonfe")

                ' The complement follows ' - ' only when it is non-blank, giving '<tipologradouro>
                ' <logradouro>, <numero> - <complemento>' or the same text without the last part.
                If Trim(.Item("complemento")) <> "" Then
                    wc_logradouro = Trim(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & ", " & Trim(.Item("numero")) & " - " & Trim(.Item("complemento")))
                Else
                    wc_logradouro = Trim(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & ", " & Trim(.Item("numero")))
                End If

                wc_bairro = Trim(.Item("bairro"))

                wc_complemento = Trim(Trim(.Item("cidade")) & " - " & Trim(.Item("estado")) & " - " & Trim(.Item("cep")))

                wc_cnpj = "CNPJ: " & .Item("cnpj") & " - IE: " & .Item("ie")
                wc_telefone = "Fone: " & .Item("fone")

            End With

            'cabeça
            Dim wr_dataset As New dsCrediario
            Dim rptPagtoParcela As New rptPagtoParcela01

            rptPagtoParcela.ShowPrintMarginsWarning = False

            With rptPagtoParcela
                .lblLoja1.Text = wc_razao
                .lblLoja2.Text = wc_logradouro
                .lblLoja3.Text = wc_complemento
                .lblLoja4.Text = wc_telefone
                .lblLoja5.Text = wc_cnpj

                .XrPictureBox1.Image = frmIncial.pctLogo710x355.Image

                ' The date and time are the workstation clock at printing time, not the server
                ' date used for the days-late calculation.
                .lblData.Text = Rotinas.format_data(Today)
                .lblHora.Text = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2) & ":" & Rotinas.strzeron(Second(Now), 2)

                .lblParcelaTitulo.Text = "Parcelas Pagas"


                .txtLojaEmissao.Text = "Emitido por: " & dsTabelas.Tables("lojaemissao").Rows(0)("siglaloja")

            End With


            wr_dataset.Tables("capaparcela").Rows.Add()

            With wr_dataset.Tables("capaparcela").Rows(0)
                .Item("nome") = lblCliente.Text
                .Item("cpf") = "CPF: " & dsTabelas.Tables("clientes").Rows(0)("cpf")
            End With

            Dim wn_x, wn_linhadet, wn_qtdeparcela, wn_qtdeFormasPagto As Integer
            wn_qtdeparcela = 0


            For wn_x = 0 To dsTabelas.Tables("cred_parcelaaberto").Rows.Count - 1

                With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_x)

                    If .Item("marcar") = True Then

                        wr_dataset.Tables("carne01").Rows.Add()
                        wn_linhadet = wr_dataset.Tables("carne01").Rows.Count - 1

                        ' The report's ncontrato field carries the contract and the installment
                        ' description on two lines. valor is the corrected amount paid and
                        ' valorparcela the original amount.
                        wr_dataset.Tables("carne01").Rows(wn_linhadet)("ncontrato") = .Item("ncontrato") & vbCrLf & .Item("descrparcela")
                        wr_dataset.Tables("carne01").Rows(wn_linhadet)("descrparcela") = .Item("descrparcela")
                        wr_dataset.Tables("carne01").Rows(wn_linhadet)("vencimento") = Format(.Item("dtvencimento"), "d")
                        wr_dataset.Tables("carne01").Rows(wn_linhadet)("valor") = .Item("valorcorrigido")
                        wr_dataset.Tables("carne01").Rows(wn_linhadet)("valorparcela") = .Item("valor")

                        wn_qtdeparcela = wn_qtdeparcela + 1

                    End If

                End With

            Next

            wn_qtdeFormasPagto = 0
            For wn_x = 0 To DsCaixa.pagto_outras_operacoes.Rows.Count - 1

                With DsCaixa.pagto_outras_operacoes(wn_x)

                    wr_dataset.Tables("formaspagamento").Rows.Add()

                    ' Rows are addressed by wn_x, which matches the row just added because the
                    ' report table starts empty and gains one row per payment form.
                    wr_dataset.Tables("formaspagamento").Rows(wn_x)("descricao") = Rotinas.find_dataset(tbVendaPagto, "codigo", "descricao", .Item("cod_vendapagto"))
                    wr_dataset.Tables("formaspagamento").Rows(wn_x)("valor") = .Item("valor")

                    wn_qtdeFormasPagto = wn_qtdeFormasPagto + 1

                End With

            Next


            ' The headings switch between singular and plural from the counts gathered above: one
            ' installment gives 'Parcela Paga' and one payment form gives 'Forma de Pagamento'.
            If wn_qtdeparcela = 1 Then
                rptPagtoParcela.lblParcelaTitulo.Text = "Parcela Paga"
            Else
                rptPagtoParcela.lblParcelaTitulo.Text = "Parcelas Pagas"
            End If

            If wn_qtdeFormasPagto = 1 Then
                rptPagtoParcela.XrTableCell13.Text = "Forma de Pagamento"
            Else
                rptPagtoParcela.XrTableCell13.Text = "Formas de Pagamento"

            End If


            rptPagtoParcela.lblReimpressao.Text = ""
            rptPagtoParcela.DataSource = wr_dataset

            ' The checkbox reset in navReceber decides between on-screen preview and direct
            ' printing.
            If chKImprimir.Checked = True Then
                rptPagtoParcela.ShowPreview()
            Else
                rptPagtoParcela.Print()
            End If

        Catch ex As Exception

            Rotinas.erro_comum("Falha na impressão. Verifique o status da impressora.")

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Prints the same receipt as imprimir_comprovante, but only for the cred_parcelaaberto row at
    ''' wn_linhax. DetailReport2 is hidden and no formaspagamento rows are filled, so the payment
    ''' forms are not listed on the separate receipts.
    ''' </summary>
    Public Function imprimir_comprovante_separado(ByVal wn_linhax As Integer) As Boolean

        Try

            Dim wc_razao, wc_logradouro, wc_bairro, wc_complemento, wc_cnpj, wc_telefone As String


            wc_razao = ""
            wc_logradouro = ""
            wc_bairro = ""
            wc_complemento = ""
            wc_cnpj = ""
            wc_telefone = ""

            With dsTabelas.Tables("loja").Rows(0)

                wc_razao = .Item("razaonfe")

                If Trim(.Item("complemento")) <> "" Then
                    wc_logradouro = Trim(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & ", " & Trim(.Item("numero")) & " - " & Trim(.Item("complemento")))
                Else
                    wc_logradouro = Trim(Trim(.Item("tipologradouro")) & " " & Trim(.Item("logradouro")) & ", " & Trim(.Item("numero")))
                End If

                wc_bairro = Trim(.Item("bairro"))

                wc_complemento = Trim(Trim(.Item("cidade")) & " - " & Trim(.Item("estado")) & " - " & Trim(.Item("cep")))

                wc_cnpj = "CNPJ: " & .Item("cnpj") & " - IE: " & .Item("ie")
                wc_telefone = "Fone: " & .Item("fone")

            End With

            'cabeça
            Dim wr_dataset As New dsCrediario
            Dim rptPagtoParcela As New rptPagtoParcela01

            rptPagtoParcela.ShowPrintMarginsWarning = False

            With rptPagtoParcela

                .lblLoja1.Text = wc_razao
                .lblLoja2.Text = wc_logradouro
                .lblLoja3.Text = wc_complemento
                .lblLoja4.Text = wc_telefone
                .lblLoja5.Text = wc_cnpj

                .XrPictureBox1.Image = frmIncial.pctLogo710x355.Image

                .lblData.Text = Rotinas.format_data(Today)
                .lblHora.Text = Rotinas.strzeron(Hour(Now), 2) & ":" & Rotinas.strzeron(Minute(Now), 2) & ":" & Rotinas.strzeron(Second(Now), 2)

                .lblParcelaTitulo.Text = "Parcela Paga"

                .txtLojaEmissao.Text = "Emitido por: " & dsTabelas.Tables("lojaemissao").Rows(0)("siglaloja")

            End With

            wr_dataset.Tables("capaparcela").Rows.Add()
            wr_dataset.Tables("capaparcela").Rows(0)("nome") = lblCliente.Text
            wr_dataset.Tables("capaparcela").Rows(0)("cpf") = "CPF: " & dsTabelas.Tables("clientes").Rows(0)("cpf")

            Dim wn_linhadet, wn_qtdeparcela As Integer
            wn_qtdeparcela = 0

            With dsTabelas.Tables("cred_parcelaaberto").Rows(wn_linhax)

                wr_dataset.Tables("carne01").Rows.Add()
                wn_linhadet = wr_dataset.Tables("carne01").Rows.Count - 1

                wr_dataset.Tables("carne01").Rows(wn_linhadet)("ncontrato") = .Item("ncontrato") & vbCrLf & .Item("descrparcela")
                wr_dataset.Tables("carne01").Rows(wn_linhadet)("descrparcela") = .Item("descrparcela")
                wr_dataset.Tables("carne01").Rows(wn_linhadet)("vencimento") = Format(.Item("dtvencimento"), "d")
                wr_dataset.Tables("carne01").Rows(wn_linhadet)("valor") = .Item("valorcorrigido")
                wr_dataset.Tables("carne01").Rows(wn_linhadet)("valorparcela") = .Item("valor")


                wn_qtdeparcela = wn_qtdeparcela + 1

            End With

            rptPagtoParcela.lblReimpressao.Text = ""

            ' The payment forms section is hidden, since this receipt fills no payment rows.
            rptPagtoParcela.DetailReport2.Visible = False


            rptPagtoParcela.DataSource = wr_dataset

            If chKImprimir.Checked = True Then
                rptPagtoParcela.ShowPreview()
            Else
                rptPagtoParcela.Print()
            End If

        Catch ex As Exception

            Rotinas.erro_comum("Falha na impressão. Verifique o status da impressora.")

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Rounds calValor down to a whole amount, but only after frmTecladoVirtual confirms through
    ''' stUsuario.confirma. The stUsuario fields are reset first because the dialog reports back
    ''' through them. Example: 123.45 becomes 123.00.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        Dim wn_valor As Single

        stUsuario.confirma = False
        stUsuario.cod_tipo_maximo = 50
        stUsuario.permitecancelar = True

        frmTecladoVirtual.ShowDialog()

        If stUsuario.confirma = False Then
            Exit Sub
        End If

        ' The new amount is not checked against the payment forms here; navEfetivar later requires
        ' them to add up to it.
        wn_valor = calValor.Value
        wn_valor = Int(wn_valor)
        wn_valor = Math.Round(wn_valor, 0)
        calValor.Value = wn_valor
        lblValor.Text = "Valor a Receber: R$ " & Format(wn_valor, "n2")

    End Sub

    ''' <summary>
    ''' Rounds calValor up by taking the integer part plus one, after the operator confirms. For
    ''' example, 123.45 becomes 124.00, which the payment forms must then add up to.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        Dim wn_valor As Single
        wn_valor = calValor.Value
        wn_valor = Int(wn_valor) + 1
        wn_valor = Math.Round(wn_valor, 0)

        If Rotinas.confirma("Arredondar", "Confirma arredondamento para R$ " & Format(wn_valor, "n2") & " ?") = False Then
            Exit Sub
        End If

        lblValor.Text = "Valor a Receber: R$ " & Format(wn_valor, "n2")
        calValor.Value = wn_valor

    End Sub

End Class
End Namespace
