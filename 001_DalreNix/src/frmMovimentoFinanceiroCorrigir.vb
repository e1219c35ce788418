' Lets the user replace the payment methods recorded for one financial movement while keeping its
' total unchanged. On load it reads the selected row of frmMovimentoFinanceiro and loads the
' payment catalogue and the movement's payment lines. It then copies the locked lines into
' DsCaixa.pagto_venda, leaving wn_saldo as the amount still open for new methods. SimpleButton2
' and incluir_forma add methods and lower wn_saldo, while SimpleButton1 removes one and raises it.
' cmdConfirma_Click checks that the grid adds up to wn_total and sends the new methods to the back
' office unless the entry is already reconciled. On success it rewrites venda_financeiro and the
' commission base locally in one transaction.
Imports System.Drawing.Drawing2D
Imports System.Math
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports System.ServiceModel
Imports System.Data.Common
Imports System.Data.SqlClient
Imports RestSharp
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.Tutorials
Imports System.Security.Cryptography
Imports System.Net

Namespace DalreNix
Public Class frmMovimentoFinanceiroCorrigir

    ''' <summary>
    ''' The sale code keys the local venda_financeiro and venda_cabec rows, and chaveretaguarda is
    ''' the key passed to the back-office calls.
    ''' </summary>
    Private wn_codigovenda, wn_chaveretaguarda As Integer

    Public wn_codvendatipo, wn_codvendamovimento As Integer

    ''' <summary>
    ''' wn_total is the sum of the original payment lines, rounded to cents and made positive for
    ''' tipoes 2. wn_saldo is that total minus the lines now in the grid. Example: a total of 40.00
    ''' with a locked 10.00 line gives a saldo of 30.00.
    ''' </summary>
    Public wn_total, wn_saldo As Single

    ''' <summary>
    ''' Read from the movement type catalogue. The value 2 means stored amounts are negative, so
    ''' they are flipped on load and flipped back on every write.
    ''' </summary>
    Private wn_tipoes As Integer

    ''' <summary>
    ''' Payment method catalogue, searched by codigo for cod_grupo, IDpagto and pagacomissao.
    ''' </summary>
    Private tbVendaPagto As New DataTable
    ''' <summary>
    ''' Payment lines of this sale as stored locally, read once on load.
    ''' </summary>
    Private tbVendaFinanceiro As New DataTable

    ''' <summary>
    ''' Win32 class style that disables the window's close box, so the form is closed only through
    ''' its own code paths, each of which ends in Dispose.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' The OR keeps the class styles the base form already set and only adds this one.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON

            Return myCp
        End Get
    End Property

    ''' <summary>
    ''' Sums the valor column of tbVendaFinanceiro and rounds to two places. Load calls it before
    ''' any sign flip, so for tipoes 2 the result is negative. Example: -10.00 and -30.00 give
    ''' -40.00, which Load then turns into 40.00.
    ''' </summary>
    Public Function calcular_valor_operacao() As Single

        Dim ws_total As Single = 0

        Dim wn_i As Integer
        Dim tbLin As DataRow

        For wn_i = 0 To tbVendaFinanceiro.Rows.Count - 1

            tbLin = tbVendaFinanceiro.Rows(wn_i)

            '' _________________________ VALOR
            ws_total = ws_total + tbLin("valor")
            ''--------------------------------------

            tbLin = Nothing

        Next

        ' Rounding removes Single drift from the additions, so later exact comparisons against the
        ' grid total can match.
        ws_total = Round(ws_total, 2)

        Return ws_total

    End Function

    ''' <summary>
    ''' The keys must be read first, because carregar_tabelas_locais filters venda_financeiro by
    ''' wn_codigovenda.
    ''' </summary>
    Private Sub frmMovimentoFinanceiroCorrigir_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '' _______________ dados do form do movimento
        Dim tbLin As DataRow = frmMovimentoFinanceiro.tbMovimento.Rows(wn_linhadev(frmMovimentoFinanceiro.GridView1))

        wn_codvendatipo = tbLin("cod_vendatipo")
        wn_codvendamovimento = tbLin("cod_vendamovimento")
        wn_codigovenda = tbLin("codigo")
        wn_chaveretaguarda = tbLin("chaveretaguarda")

        tbLin = Nothing

        ' The tipoes of the movement type decides the sign handling below.
        wn_tipoes = find_dataset(frmMovimentoFinanceiro.tbVendaTipo, "codigo", "tipoes", wn_codvendatipo)

        ''-----------------------------------------------------
        If carregar_tabelas_locais() = False Then

            ' Closes the form after carregar_tabelas_locais has already shown its error.
            Me.Dispose()

        Else

            wn_total = calcular_valor_operacao()
            wn_saldo = wn_total

            Dim wn_i As Integer

            ' Negating the lines here lets the grid and all later arithmetic work with positive
            ' amounts. The stored sign is restored only when data is sent or written.
            If wn_tipoes = 2 Then
                wn_total = wn_total * -1
                wn_saldo = wn_saldo * -1

                For wn_i = 0 To tbVendaFinanceiro.Rows.Count - 1
                    Dim tbLin_ As DataRow = tbVendaFinanceiro.Rows(wn_i)
                    tbLin_("valor") = tbLin_("valor") * -1
                    tbLin_ = Nothing
                Next

                ' AcceptChanges stops these in-memory sign changes from counting as pending edits
                ' to the table.
                tbVendaFinanceiro.AcceptChanges()

            End If


            Dim wn_cod_vendapagtogrupo As Integer = 0

            ' Each original line is tested. Only lines with an IDpagto, or lines in cash group 1
            ' when cash correction is not permitted, are carried into the grid and reduce
            ' wn_saldo. Other lines are left out, and their amount stays in the saldo to be
            ' entered again.
            For wn_i = 0 To tbVendaFinanceiro.Rows.Count - 1

                Dim tbLin_ As DataRow = tbVendaFinanceiro.Rows(wn_i)

                Dim ln_pode_corrigir As Boolean = False

                Dim ws_IDpagto As String = find_dataset(tbVendaPagto, "codigo", "IDpagto", tbLin_("cod_vendapagto"))

                If ws_IDpagto <> "" Then ln_pode_corrigir = True

                wn_cod_vendapagtogrupo = find_dataset(tbVendaPagto, "codigo", "cod_grupo", tbLin_("cod_vendapagto"))

                If VariaveisPublicas.stEscolherForma.permitecorrecaodinheiro = False And wn_cod_vendapagtogrupo = 1 Then ln_pode_corrigir = True

                If ln_pode_corrigir = True Then

                    ' Carried lines keep their NSU, TEF and card flag so they are rewritten
                    ' unchanged on confirm. SimpleButton1 refuses to delete them using the same
                    ' test.
                    With DsCaixa.pagto_venda

                        .Rows.Add()
                        Dim tbLin_f As DataRow = .Rows(.Rows.Count - 1)

                        ''___________________ grupo
                        tbLin_f("cod_vendapagtogrupo") = find_dataset_int(tbVendaPagto, "codigo", "cod_grupo", tbVendaFinanceiro.Rows(wn_i)("cod_vendapagto"))

                        ''_________________ forma de pagto
                        tbLin_f("cod_vendapagto") = tbVendaFinanceiro.Rows(wn_i)("cod_vendapagto")

                        ''___________________ quantidade de parcelas
                        tbLin_f("qtde") = tbVendaFinanceiro.Rows(wn_i)("parcelas")

                        ''___________________ valor
                        tbLin_f("valor") = tbVendaFinanceiro.Rows(wn_i)("valor")

                        ''___________________ IDpagto
                        tbLin_f("IDpagto") = ws_IDpagto

                        ''___________________ TEF
                        tbLin_f("TEF") = tbVendaFinanceiro.Rows(wn_i)("TEF")

                        ''___________________ NSU
                        tbLin_f("NSU") = tbVendaFinanceiro.Rows(wn_i)("NSU")

                        ''___________________ bandeira
                        tbLin_f("codbandeira") = tbVendaFinanceiro.Rows(wn_i)("codbandeira")

                        ''_________ faz saldo
                        wn_saldo = Math.Round(wn_saldo - tbVendaFinanceiro.Rows(wn_i)("valor"), 2)

                        tbLin_f = Nothing

                    End With

                End If

                tbLin_ = Nothing

            Next

            ''----------------------------------------------

            cmdConfirma.Enabled = True
            SimpleButton1.Visible = True
            SimpleButton2.Visible = True


            ' A zero saldo means every line was carried over, so nothing may be changed and the
            ' edit buttons are hidden. Example: a 40.00 total made of one 40.00 line with an
            ' IDpagto leaves a saldo of 0.
            If wn_saldo = 0 Then
                cmdConfirma.Enabled = False
                SimpleButton1.Visible = False
                SimpleButton2.Visible = False

                mensagem("Atenção!", "Forma de Pagamento deste lançamento não pode ser corrigido.")
            End If

            ' Shows the positive total that the new methods must add up to.
            LabelControl1.Text = "R$ " & Format(wn_total, "n2")

        End If

    End Sub

    ''' <summary>
    ''' Clears the three tables, then replaces both local tables with fresh reads. It reports the
    ''' problem and returns False when a read throws or either table comes back empty, because
    ''' nothing can be corrected without the catalogue or the lines.
    ''' </summary>
    Public Function carregar_tabelas_locais() As Boolean

        tbVendaPagto.Rows.Clear()
        tbVendaFinanceiro.Rows.Clear()

        ' Emptied so the grid starts with only what Load adds.
        DsCaixa.pagto_venda.Rows.Clear()

        Try

            exibir_aguardando()

            ' Assigning new tables replaces the instances that were cleared above.
            tbVendaPagto = carrega_cadastro_padrao("venda_pagto", "codigo", "")

            tbVendaFinanceiro = carrega_cadastro_padrao_int("venda_financeiro", "cod_venda", wn_codigovenda, "codigo", "")

            fechar_aguardando()

            '' __________________  validar carregamento
            If tb_Vazia(tbVendaPagto) Or tb_Vazia(tbVendaFinanceiro) Then

                erro_comum("Não foi possível carregar tabelas locais.")

                Return False

            End If

            ' _________________________ mandar para as consultas

            VendapagtoBindingSource.DataSource = tbVendaPagto

            VendafinanceiroBindingSource.DataSource = tbVendaFinanceiro

            Return True

        Catch ex As Exception

            ' Also closes the wait indicator on the error path, so it is not left on screen.
            fechar_aguardando()

            erro_comum(ex.Message)

            Return False

        End Try

    End Function

    ''' <summary>
    ''' Adds a method for part or all of the open saldo through the shared stEscolherForma
    ''' structure. Its fields are set before the dialog opens and read back after it closes.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        If wn_saldo = 0 Then

            mensagem("Atenção!", "Não existe saldo a receber.")

        Else

            stEscolherForma.codunico = 0
            stEscolherForma.captionbotao = "Receber"
            ' Reset here so that only an explicit confirm inside the dialog lets the code
            ' continue.
            stEscolherForma.confirma = False
            stEscolherForma.nomeform = Me.Name
            stEscolherForma.valorsaldo = wn_saldo
            stEscolherForma.mostrartroco = True

            stEscolherForma.NSU = ""
            stEscolherForma.TEF = False

            stEscolherForma.codigobandeira = ""

            frmEscolherFormaPagto.ShowDialog()

            If stEscolherForma.confirma = False Then Exit Sub

            ' Cash cannot be picked as a replacement unless correction with cash is permitted.
            If stEscolherForma.cod_grupo = 1 And stEscolherForma.permitecorrecaodinheiro = False Then

                mensagem("Atenção!", "Dinheiro não pode ser escolhido para alteração de forma de pagamento.")
                Exit Sub

            End If

            incluir_forma()

        End If

    End Sub

    ''' <summary>
    ''' Removes the selected grid line and returns its amount to wn_saldo, except for lines that
    ''' Load treats as locked.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If linha_valida(GridView2) = False Then Exit Sub

        Dim ln_pode_excluir As Boolean = False

        Dim ws_IDpagto As String = DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("IDpagto")

        If ws_IDpagto <> "" Then ln_pode_excluir = True

        Dim wn_cod_vendapagtogrupo As Integer = DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("cod_vendapagtogrupo")

        ' This is the same locking test that Load uses to decide which lines are carried over.
        If stEscolherForma.permitecorrecaodinheiro = False And wn_cod_vendapagtogrupo = 1 Then ln_pode_excluir = True

        If ln_pode_excluir = True Then

            mensagem("Atenção!", "Esta forma de pagamento não pode ser excluída.")
            Exit Sub

        End If

        ' This is only a warning: the line is still removed locally if the user confirms.
        If DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("TEF") = True Then
            mensagem("Atenção!", "Este pagamento foi autorizado via TEF. Deve ser cancelado junto a administradora do cartão.")
        End If

        ' The value is read before Delete and AcceptChanges, which take the row out of the table.
        Dim ws_valor As Single = DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2))("valor")

        If confirma("Excluir", "Pode excluir o pagamento de R$ " & Format(ws_valor, "n2") & " ?") = True Then

            Try
                DsCaixa.pagto_venda.Rows(wn_linhadev(GridView2)).Delete()
                DsCaixa.pagto_venda.AcceptChanges()
            Catch ex As Exception
                erro_comum(Err.Description)
                Exit Sub
            End Try

            ''_________ faz saldo
            wn_saldo = Math.Round(wn_saldo + ws_valor, 2)

        End If


    End Sub

    ''' <summary>
    ''' Appends the method chosen in the dialog to the grid and subtracts its value from wn_saldo.
    ''' It returns False when this would give a second cash-group line. Example: a saldo of 30.00
    ''' and a chosen 20.00 leave 10.00.
    ''' </summary>
    Public Function incluir_forma() As Boolean

        Dim wn_i As Integer
        Dim ln_vendapagtogrupo As Boolean = False


        ' The flag is raised only when an existing line is in group 1 and the new choice is also
        ' group 1.
        For wn_i = 0 To DsCaixa.pagto_venda.Rows.Count - 1

            Dim dr As DataRow = DsCaixa.pagto_venda.Rows(wn_i)

            If dr("cod_vendapagtogrupo") = 1 Then

                If stEscolherForma.cod_grupo = 1 Then ln_vendapagtogrupo = True
            End If

            dr = Nothing

        Next

        If ln_vendapagtogrupo = True Then

            mensagem("Atenção!", "Forma de pagamento do grupo DINHEIRO, só pode ser incluida uma vez.")

            Return False

        Else

            ''___________________________________________________________________

            DsCaixa.pagto_venda.Rows.Add()

            With DsCaixa.pagto_venda.Rows(DsCaixa.pagto_venda.Rows.Count - 1)

                ''___________________ grupo
                .Item("cod_vendapagtogrupo") = stEscolherForma.cod_grupo

                ''_________________ forma de pagto
                .Item("cod_vendapagto") = stEscolherForma.cod_forma

                ''___________________ quantidade de parcelas
                .Item("qtde") = stEscolherForma.parcelas

                ''___________________ valor
                .Item("valor") = stEscolherForma.valor

                ''___________________ IDpagto
                .Item("IDpagto") = stEscolherForma.IDforma

                ''___________________ NSU
                .Item("NSU") = stEscolherForma.NSU

                ''___________________ TEF
                .Item("TEF") = stEscolherForma.TEF

                ''___________________ bandeira
                .Item("codbandeira") = stEscolherForma.codigobandeira

            End With

            ''_________ faz saldo
            wn_saldo = Math.Round(wn_saldo - stEscolherForma.valor, 2)

            Return True

        End If


    End Function

    ''' <summary>
    ''' Saves the correction in order: it checks the grid total, works out the commission base,
    ''' calls the back office unless reconciled, then rewrites the local lines inside one
    ''' transaction.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim wn_i As Integer
        Dim ws_total As Single = 0

        '' ____________________ confere valor total das formas de pagamento selecionadas

        For wn_i = 0 To DsCaixa.pagto_venda.Rows.Count - 1
            Dim dr As DataRow = DsCaixa.pagto_venda.Rows(wn_i)

            ' _________________________ VALOR

            ws_total = ws_total + dr("valor")

            ''--------------------------------------
            dr = Nothing
        Next

        ws_total = Round(ws_total, 2)

        ' The totals must match exactly to the cent. Example: a wn_total of 40.00 against grid
        ' lines of 25.00 and 10.00 (35.00) stops the save.
        If wn_total <> ws_total Then

            mensagem("Atenção!", "Novo valor informado não pode ser diferente do anterior.")

            Exit Sub

        End If

        If confirma("Corrigir", "Confirma correção das formas de pagamento ?") = False Then Exit Sub

        ' wn_bccomissao sums only lines whose method has a pagacomissao other than N, and
        ' wl_existeformasemcomissao records whether any line had N. Example: 30.00 (S) and 10.00
        ' (N) give a base of 30.00 and set the flag to True.
        Dim wn_bccomissao As Single = 0
        Dim wl_existeformasemcomissao As Boolean = False
        Dim ws_pagacomissao As String = "S"

        ''___________ só se aplica a garçom e gerente
        If wn_codvendatipo <= 3 Then

            ' _________ calcular base para comissao
            For wn_i = 0 To DsCaixa.pagto_venda.Rows.Count - 1

                Dim dr As DataRow = DsCaixa.pagto_venda.Rows(wn_i)

                ''_________________  verifica se forma de pagamento entra no cálculo da comissão
                ws_pagacomissao = find_dataset(tbVendaPagto, "codigo", "pagacomissao", dr("cod_vendapagto"))

                If ws_pagacomissao = "N" Then

                    wl_existeformasemcomissao = True

                Else

                    wn_bccomissao = wn_bccomissao + dr("valor")

                End If

                dr = Nothing

            Next

        End If

        Dim tbRetorno As New DataTable

        Dim ws_datafinanceiro As Date

        ' The financial date is taken from the calling form and sent with the correction.
        ws_datafinanceiro = frmMovimentoFinanceiro.wd_datafinanceiro

        Dim ln_ret As Boolean

        If VariaveisPublicas.stOperacoesCaixa.lancamentoconciliado = False Then

            exibir_aguardando()

            ''___________________________ tabela para servidor
            Dim tbNovasFormas As New DataTable("novas_formas")

            ' Working on a copy keeps the grid positive while the table that is sent carries the
            ' stored sign for tipoes 2.
            tbNovasFormas = DsCaixa.pagto_venda.Copy

            If wn_tipoes = 2 Then

                For wn_i = 0 To tbNovasFormas.Rows.Count - 1
                    Dim tbLin_ As DataRow = tbNovasFormas.Rows(wn_i)
                    tbLin_("valor") = tbLin_("valor") * -1
                    tbLin_ = Nothing
                Next

                tbNovasFormas.AcceptChanges()

            End If

            ' When wc_tipoacesso is D, the service object is called directly. Any other value goes
            ' through the SOAP client pointed at wc_cnWeb.
            If wc_tipoacesso = "D" Then

                Try

                    ''____________ contas a receber corrigidas vêm na tabela e contas pagas vêm com código REJ005 (erro proposital)
                    If wn_codvendatipo <= 3 Then

                        tbRetorno = WebServiceLocal.corrigir_pagamento_venda(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguarda, wn_codvendatipo, ws_datafinanceiro, tbNovasFormas, wl_existeformasemcomissao, wn_bccomissao)

                    Else

                        ln_ret = WebServiceLocal.corrigir_pagamento_outras(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguarda, wn_codvendatipo, wn_codvendamovimento, ws_datafinanceiro, tbNovasFormas)

                    End If

                Catch ex As Exception
                    ' Any exception counts as not corrected. For sale types tbRetorno stays empty,
                    ' which also yields False below.
                    ln_ret = False
                End Try

            Else

                Try

                    Dim BDproxy As New webLordaNor.ServiceNVSoapClient

                    Try
                        BDproxy.Endpoint.Address = New EndpointAddress(wc_cnWeb)

                        ''____________ contas a receber corrigidas vêm na tabela e contas pagas vêm com código REJ005 (erro proposital)
                        If wn_codvendatipo <= 3 Then

                            tbRetorno = BDproxy.corrigir_pagamento_venda(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguarda, wn_codvendatipo, ws_datafinanceiro, tbNovasFormas, wl_existeformasemcomissao, wn_bccomissao)

                        Else

                            ln_ret = BDproxy.corrigir_pagamento_outras(wn_wregcliente, stLoja.codigo, stUsuario.codigoultimaautorizacao, wn_chaveretaguarda, wn_codvendatipo, wn_codvendamovimento, ws_datafinanceiro, tbNovasFormas)

                        End If
                    Finally
                        ' Abort in Finally releases the channel whether the call returned or
                        ' threw.
                        BDproxy.Abort()
                    End Try

                Catch ex As Exception
                    ln_ret = False
                End Try

            End If

            fechar_aguardando()

            If wn_codvendatipo <= 3 Then
                ' For sale types the outcome is read from the vf column of the first returned row,
                ' and an empty table means failure.
                ln_ret = tbRetorno.Rows.Count > 0 AndAlso tbRetorno.Rows(0)("vf")
            End If


        Else

            ''___________ se estiver conciliado já foi corrigido no servidor
            ln_ret = True

        End If

        ' Local writes run only after the back office accepted the correction or when the entry is
        ' reconciled.
        If ln_ret = True Then

            ''___________________________________ se tudo ok, atualizar na loja
            Dim cmLoja, cmLojaV, cmLojaV2, cmLojaV3 As New SqlCommand

            cmLoja.Connection = cnLoja

            ' Every old line is deleted and all grid lines are reinserted, so locked lines are
            ' rewritten with their same data.
            cmLoja.CommandText = "delete from venda_financeiro where cod_venda=@pcod_venda"

            cmLoja.Parameters.Add("pcod_venda", SqlDbType.Int)

            cmLoja.Parameters("pcod_venda").Value = wn_codigovenda

            ' _____________________________________________

            cmLojaV.Connection = cnLoja

            cmLojaV.CommandText = "insert into venda_financeiro (cod_venda,cod_vendapagto,valor,parcelas,NSU,TEF,codbandeira) values (@pcod_venda,@pcod_vendapagto,@pvalor,@pparcelas,@pNSU,@pTEF,@pcodbandeira)"

            cmLojaV.Parameters.Add("pcod_venda", SqlDbType.Int)
            cmLojaV.Parameters.Add("pcod_vendapagto", SqlDbType.Int)
            cmLojaV.Parameters.Add("pvalor", SqlDbType.Decimal)
            cmLojaV.Parameters.Add("pparcelas", SqlDbType.Int)
            cmLojaV.Parameters.Add("pNSU", SqlDbType.VarChar)
            cmLojaV.Parameters.Add("pTEF", SqlDbType.Bit)
            cmLojaV.Parameters.Add("pcodbandeira", SqlDbType.VarChar)

            '' ______________________ recalcular base de comissão

            ''____________ se for pagto de contas não entra, então não tem base de comissao

            cmLojaV2.Connection = cnLoja

            ' cmLojaV2 sets the base to the computed partial sum, and cmLojaV3 sets it to
            ' vlliquido when every line pays commission.
            cmLojaV2.CommandText = "update venda_cabec set bccomissao=@pbccomissao where codigo=@pcodigo"

            cmLojaV2.Parameters.Add("pbccomissao", SqlDbType.Decimal)
            cmLojaV2.Parameters.Add("pcodigo", SqlDbType.Int)

            cmLojaV2.Parameters("pbccomissao").Value = wn_bccomissao
            cmLojaV2.Parameters("pcodigo").Value = wn_codigovenda

            cmLojaV3.Connection = cnLoja

            cmLojaV3.CommandText = "update venda_cabec set bccomissao=vlliquido where codigo=@pcodigo"

            cmLojaV3.Parameters.Add("pcodigo", SqlDbType.Int)

            cmLojaV3.Parameters("pcodigo").Value = wn_codigovenda

            Dim tr As SqlTransaction

            Try

                ' Opening the connection and starting the transaction are guarded on their own, so
                ' a failure here leaves nothing to roll back.
                abrir_cnSQL(cnLoja)

                tr = cnLoja.BeginTransaction

                cmLoja.Transaction = tr
                cmLojaV.Transaction = tr

                cmLojaV2.Transaction = tr
                cmLojaV3.Transaction = tr

            Catch ex As Exception
                fechar_cn(cnLoja)
                erro_comum(Err.Description)
                Exit Sub
            End Try


            Try

                cmLoja.ExecuteNonQuery()

                For wn_i = 0 To DsCaixa.pagto_venda.Rows.Count - 1

                    Dim dr As DataRow = DsCaixa.pagto_venda.Rows(wn_i)

                    cmLojaV.Parameters("pcod_venda").Value = wn_codigovenda
                    cmLojaV.Parameters("pcod_vendapagto").Value = dr("cod_vendapagto")

                    ' Restores the stored negative sign for tipoes 2.
                    cmLojaV.Parameters("pvalor").Value = IIf(wn_tipoes = 2, dr("valor") * -1, dr("valor"))

                    cmLojaV.Parameters("pparcelas").Value = dr("qtde")
                    cmLojaV.Parameters("pNSU").Value = dr("NSU")
                    cmLojaV.Parameters("pTEF").Value = dr("TEF")
                    cmLojaV.Parameters("pcodbandeira").Value = dr("codbandeira")

                    cmLojaV.ExecuteNonQuery()

                    dr = Nothing

                Next

                ' The commission base is updated only for types up to 3, which match the ones
                ' whose base was computed above.
                If wn_codvendatipo <= 3 Then

                    If wl_existeformasemcomissao = True Then
                        ' _______ recalcular base para comissao
                        cmLojaV2.ExecuteNonQuery()
                    Else
                        cmLojaV3.ExecuteNonQuery()
                    End If

                End If

                tr.Commit()

                fechar_cn(cnLoja)

            Catch ex As Exception
                ' Rollback keeps the local rows as they were, while the back office may already
                ' hold the new methods, as the message tells the user.
                tr.Rollback()
                fechar_cn(cnLoja)
                erro_comum("Atenção! A forma de pagamento foi corrigida na retaguarda, porém não foi corrigida na loja. Entre em contato com o suporte do sistema.")
                Me.Dispose()
                Exit Sub
            End Try

            mensagem("Atenção!", "Pagamento corrigido com sucesso.")

            Me.Dispose()

        Else

            ''______________________

            If wn_codvendatipo <= 3 AndAlso tbRetorno.Rows.Count > 0 Then
                ' Shows the service's own message from the first returned row.
                erro_comum(tbRetorno.Rows(0)("mensagem"))
            Else
                erro_comum("Não foi possível corrigir o pagamento. Verifique sua conexão com a Internet e/ou tente mais tarde.")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Dispose()
    End Sub

End Class
End Namespace
