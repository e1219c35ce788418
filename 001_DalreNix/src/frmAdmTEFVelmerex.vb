' Form for TEF administration whose mode comes from the shared stTEF.wn_tipoadm value: 1 sets up
' SiTef management, and 2 sets up card bill payment, which first needs the rpe_parametros table
' and closes the form if it cannot be read. The options button records this form's name in stTEF,
' then hands a function code matching the mode to a ClasseTEF instance. A separate routine prints
' the customer and store receipt texts held in stTEF through a DevExpress report.
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Namespace DalreNix
Public Class frmAdmTEFVelmerex
    Dim TEFClasse As New ClasseTEF

    Private Sub frmAdmTEF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblMsgSiTef.Text = ""
        Select Case stTEF.wn_tipoadm
            Case 1
                Me.Text = "Gerenciamento do TEF - SiTef"
                cmdOpcoes.Text = "Opções do TEF"
            Case 2
                Me.Text = "Pagamento de Fatura do Cartão"
                cmdOpcoes.Text = "Iniciar Pagamento"
                ' A failed load disposes the form from inside Load; Exit Sub stops any further
                ' work on the disposed instance.
                If Not carrega_parametros_rpe() Then
                    Me.Dispose()
                    Exit Sub
                End If


        End Select

    End Sub

    Private Sub cmdOpcoes_Click(sender As Object, e As EventArgs) Handles cmdOpcoes.Click

        stTEF.nomeform = Me.Name
        Dim resultado As Boolean = False
        ' Any wn_tipoadm other than 1 or 2 starts nothing.
        Select Case stTEF.wn_tipoadm
            Case 1
                resultado = TEFClasse.TEF_recebervalor(110, 0)
            Case 2
                resultado = TEFClasse.TEF_recebervalor(310, 0)
        End Select


    End Sub


    ''' <summary>
    ''' Trims both receipt texts and prints nothing when both are empty. When only one is present it
    ''' is printed alone, because the empty one adds nothing to the concatenation: customer "ABC"
    ''' and store "" give a single print of "ABC". With both present, two separate prints are made,
    ''' customer first.
    ''' </summary>
    Private Sub ImprimirCupomEmSuaImpressoraNaoFiscal()

        Dim strCupomCliente As String = ""
        Dim strCupomLoja As String = ""
        ' A DBNull value leaves the text empty, so it counts as absent below.
        If Not IsDBNull(stTEF.TextoCupomCliente) Then
            strCupomCliente = stTEF.TextoCupomCliente
            strCupomCliente = Trim(strCupomCliente)
        End If

        If Not IsDBNull(stTEF.TextoCupomLoja) Then
            strCupomLoja = stTEF.TextoCupomLoja
            strCupomLoja = Trim(strCupomLoja)
        End If

        If strCupomCliente = "" And strCupomLoja = "" Then
            Exit Sub
        End If

        If strCupomCliente = "" Or strCupomLoja = "" Then
            Dim rptTEFComprovante As New rptTEFComprovante
            rptTEFComprovante.ShowPrintMarginsWarning = False
            rptTEFComprovante.cellTexto.Text = strCupomCliente + strCupomLoja
            rptTEFComprovante.Print()
            rptTEFComprovante.Dispose()

        Else
            Dim rptTEFComprovante1 As New rptTEFComprovante
            rptTEFComprovante1.ShowPrintMarginsWarning = False
            rptTEFComprovante1.cellTexto.Text = strCupomCliente
            rptTEFComprovante1.Print()
            rptTEFComprovante1.Dispose()

            Dim rptTEFComprovante2 As New rptTEFComprovante
            rptTEFComprovante2.ShowPrintMarginsWarning = False
            rptTEFComprovante2.cellTexto.Text = strCupomLoja
            rptTEFComprovante2.Print()
            rptTEFComprovante2.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Queries all columns of rpe_parametros through a local web service when wc_tipoacesso is "D",
    ''' otherwise through a SOAP client pointed at wc_cnWeb. The function name doubles as an error
    ''' flag that either Catch clears. Returns False after showing a message on an exception, on a
    ''' result tb_Vazia rejects, or on zero rows.
    ''' </summary>
    Function carrega_parametros_rpe() As Boolean
        carrega_parametros_rpe = True
        Dim tb As New DataTable("tabelas")
        Dim cp As New DataTable("campos")
        Dim jn As New DataTable("join")
        Dim wh As New DataTable("where")
        Dim od As New DataTable("order")
        Dim gp As New DataTable("group")
        tabelas_SELECT_criar(tb, cp, jn, wh, od, gp)
        tabelas_SELECT_inserirtabela(tb, "rpe_parametros", "rpe_parametros", 0)
        tabelas_SELECT_inserircampos(cp, "rpe_parametros", "*")
        Dim dt As New DataTable
        exibir_aguardando()
        If wc_tipoacesso = "D" Then
            Try
                dt = WebServiceLocal.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb, cp, wh, jn, od, gp)
            Catch ex As Exception
                carrega_parametros_rpe = False
            End Try
        Else
            ' Declared before Try so the Catch can reach the proxy; a channel left faulted by an
            ' exception is aborted rather than closed.
            Dim prx As webLordaNor.ServiceNVSoapClient = Nothing
            Try
                prx = New webLordaNor.ServiceNVSoapClient
                prx.Endpoint.Address = New EndpointAddress(VariaveisPublicas.wc_cnWeb)
                dt = prx.select_tabelas_padrao_unica(VariaveisPublicas.wn_wregcliente, tb, cp, wh, jn, od, gp)
                prx.Close()
            Catch ex As Exception
                If prx IsNot Nothing Then prx.Abort()
                carrega_parametros_rpe = False
            End Try
        End If
        fechar_aguardando()
        If carrega_parametros_rpe = False Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If
        If tb_Vazia(dt) = True Then
            erro_comum("Não foi possível acessar o banco de dados.")
            Return False
        End If

        ' Zero rows means the query worked but no card setup exists, so this case gets its own
        ' notice instead of the database error.
        If dt.Rows.Count = 0 Then
            mensagem("Atenção!", "Cartão não configurado.")
            Return False
        End If

        Return True

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Dispose()
    End Sub
End Class
End Namespace
