' Warns that the cash register of an earlier day is still open and records how the user wants to
' proceed. On load it reads the "caixa_maisdias" parameter: "S" shows three options and the
' Continue button, while "N" only tells the user to close the register first. The outcome is
' written into the shared stMensagemCaixa fields opcao and data_operacao before the form disposes
' itself. If the parameter table cannot be loaded, the form disposes immediately and sets nothing.
Namespace DalreNix
Public Class frmMensagemCaixa
    Dim tbParametros As New DataTable

    Private Sub frmMensagemCaixa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If carregar_tabelas_locais() = True Then

            ' Row 0 is safe to read here because carregar_tabelas_locais returns True only when
            ' the table is not empty.
            Select Case tbParametros.Rows(0).Item("caixa_maisdias")
                Case "S"
                    ' EditValue 0 marks "nothing chosen yet", which the Continue handler rejects.
                    RadioGroup1.EditValue = 0

                    LabelControl2.Text = "Hoje é dia " & format_data(Today) & " e o Caixa do dia " & format_data(stMensagemCaixa.data_caixa) & " ainda não foi fechado."
                    LabelControl3.Text = "Selecione uma das opções abaixo e clique no botão Continuar."

                    RadioGroup1.Properties.Items(0).Description = "Fazer lançamento no caixa do dia " & format_data(stMensagemCaixa.data_caixa) & " e deixar a data da operação também com data do dia " & format_data(stMensagemCaixa.data_caixa) & "."
                    RadioGroup1.Properties.Items(1).Description = "Fazer lançamento no caixa do dia " & format_data(stMensagemCaixa.data_caixa) & " mas deixar a data da operação para o dia " & format_data(Today) & "."
                    RadioGroup1.Properties.Items(2).Description = "Não fazer nada. Vou fechar o caixa do dia " & format_data(stMensagemCaixa.data_caixa) & "."

                    SimpleButton4.Visible = True
                    RadioGroup1.Visible = True
                Case "N"
                    LabelControl2.Text = "Hoje é dia " & format_data(Today) & " e o Caixa do dia " & format_data(stMensagemCaixa.data_caixa) & " ainda não foi fechado."
                    LabelControl3.Text = "O Caixa deve ser FECHADO antes de continuar."

                    ' With no options shown, only SimpleButton1 remains, and it records option 3.
                    SimpleButton4.Visible = False
                    RadioGroup1.Visible = False
            End Select

        Else
            Me.Dispose()
        End If
    End Sub

    Function carregar_tabelas_locais() As Boolean
        tbParametros.Rows.Clear()
        Try
            ' The wait indicator is closed on both the success path and the exception path so it
            ' never stays on screen.
            exibir_aguardando()

            ' This call returns a new table that replaces the one cleared above.
            tbParametros = carrega_cadastro_padrao_campos("parametros", "caixa_maisdias", "id", "")

            fechar_aguardando()


            If tb_Vazia(tbParametros) Then
                erro_comum("Não foi possível carregar tabelas locais.")
                Return False

            End If

            Return True
        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try
    End Function

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' The user must pick an option, because 0 is still the value set on load.
        If RadioGroup1.EditValue = 0 Then
            mensagem("Atenção!", "Selecione uma das opções acima para continuar.")
        Else
            Select Case RadioGroup1.EditValue
                Case 1 'Fazer lançamento no caixa do dia 20 e deixar a data da operação também com data do dia 20.
                    stMensagemCaixa.data_operacao = stMensagemCaixa.data_caixa
                    stMensagemCaixa.opcao = 1

                Case 2 'Fazer lançamento no caixa do dia 20 mas deixar a data da operação para o dia 21.
                    stMensagemCaixa.data_operacao = Today
                    stMensagemCaixa.opcao = 2
                ' Option 3 leaves data_operacao as it was.
                Case 3
                    stMensagemCaixa.opcao = 3

            End Select

            Me.Dispose()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' This records the same outcome as choosing "do nothing" in the radio group.
        stMensagemCaixa.opcao = 3
        Me.Dispose()
    End Sub
End Class
End Namespace
