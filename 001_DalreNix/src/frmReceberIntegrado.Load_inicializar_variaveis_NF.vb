Option Explicit On
Option Strict On

Imports DevExpress.XtraEditors

Namespace DalreNix
Partial Public Class frmReceberIntegrado
    Inherits DevExpress.XtraEditors.XtraForm

    ' to disable close button
#Region " NOCLOSE CONTROL"

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim myCp As CreateParams = MyBase.CreateParams
            ' ORing the flag into ClassStyle keeps the base window styles and adds the one that
            ' disables the close button, so the form can only be left through its own buttons.
            myCp.ClassStyle = myCp.ClassStyle Or CP_NOCLOSE_BUTTON
            Return myCp
        End Get
    End Property

#End Region

    Private Sub frmReceberIntegrado_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The invoice setup runs first. If it fails, the payables setup never runs and the form is
        ' disposed during Load, so it is never shown.
        If inicializar_variaveis_NF() = False Then
            Me.Dispose()
            Return
        End If

        If inicializar_variaveis_PAGAR() = False Then
            Me.Dispose()
            Return
        End If

    End Sub

    ''' <summary>
    ''' Fills the invoice panel from VariaveisPublicas.stRecebimento and frmReceber. Returns False
    ''' only when the supplier has no registered tax id. Every other path returns True.
    ''' </summary>
    Public Function inicializar_variaveis_NF() As Boolean

        ' Each load resets the receiving date to today and clears the "other date" flag, so a date
        ' from an earlier receipt is never carried over. The "HOJE" label below matches this
        ' state.
        VariaveisPublicas.stRecebimento.outradatarecebimento = False
        VariaveisPublicas.stRecebimento.datarecebimento = Today

        lblDataRecebimento.Text = "HOJE"

        Text = VariaveisPublicas.stRecebimento.tituloformulario

        lblPedido.Text = VariaveisPublicas.stRecebimento.labelpedido
        lblFornecedor.Text = VariaveisPublicas.stRecebimento.labelfornecedor

        txtNota.Text = VariaveisPublicas.stRecebimento.numeronota
        txtSerie.Text = ""

        ' Option Strict On requires the explicit CDec conversion before assigning to the decimal
        ' Value.
        CalcEdit1.Value = CDec(VariaveisPublicas.stRecebimento.valornota)

        ' An empty invoice number means there is no issue date to show. DBNull.Value clears the
        ' date editor instead of showing a default date.
        If VariaveisPublicas.stRecebimento.numeronota = "" Then
            DateEdit1.EditValue = DBNull.Value
        Else
            DateEdit1.EditValue = VariaveisPublicas.stRecebimento.emissaonota
        End If

        ' é necessário preencher o CNPJ da pessoa conforme tabela do fornecedor
        ' não pode permitir alteração
        wl_solicitarcnpj = False

        ' selecionar no cadastro de fornecedores da retaguarda o CNPJ que é para se fazer o pagamento
        ' para ser usado na inclusão na tabela de duplicatas

        CnpjfornecedorBindingSource.DataSource = frmReceber.dsReceber.Tables("cnpjfornecedor")

        ' With zero tax ids, receiving is refused. With exactly one, it is preselected. With
        ' several, nothing is selected, because no single row can be chosen here.
        Select Case frmReceber.dsReceber.Tables("cnpjfornecedor").Rows.Count
            Case 0
                Rotinas.mensagem("Atenção!", "Não existe CNPJ cadastrado para o Fornecedor. Retaguarda deve fazer o cadastro antes do recebimento do pedido.")
                Return False

            Case 1
                cmbFornecedor.EditValue = frmReceber.dsReceber.Tables("cnpjfornecedor").Rows(0)("chave")

            Case Else
                cmbFornecedor.EditValue = Nothing

        End Select

        ' The reclassification grid is bound and shown only when the order brought tax codes to
        ' reclassify. With none, the panel is hidden.
        If frmReceber.tbmodelos_ncm.Rows.Count <> 0 Then
            ' retaguarda já foi atualizada, mas hora que o retaguarda foi instalado 
            ' na loja nova não havia modelo novo 
            ' não há fiscalização e o usuário pode deixar a medicação em branco
            ' e portando não poderia reclassificar offline
            ' agora a retaguarda alerta quando uma nova NCM vem em algum pedido

            ModelosncmBindingSource.DataSource = frmReceber.tbmodelos_ncm

            fraNCM.Visible = True

        Else
            ' não existe NCM para reclassificar

            fraNCM.Visible = False

        End If

        fraTudo.Visible = False ' PEDIRAM PRA ESCONDER
        cmdConfirma.Visible = False ' PEDIU PRA ESCONDEREM

        ' The difference is reset to zero on every load, so a value from an earlier receipt never
        ' carries over.
        VariaveisPublicas.stRecebimento.diferencaCalcnfe = 0

        wn_vicmsnota = 0 ' não tem o valor real do icms

        ' The order data is locked. The access key and its validation button stay as the only
        ' editable inputs.
        txtNota.Enabled = False
        txtSerie.Enabled = False
        CalcEdit1.Enabled = False
        DateEdit1.Enabled = False
        cmbFornecedor.Enabled = False

        txtChaveAcesso.Enabled = True
        cmdValidarChave.Enabled = True

        ' The key field starts with the value already held in stRepositorio, so a key entered
        ' earlier is shown again.
        txtChaveAcesso.Text = VariaveisPublicas.stRepositorio.chaveacessonfe

        Return True
    End Function

End Class

End Namespace
