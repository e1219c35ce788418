' Loads the size, group and brand lookup tables into the form's binding sources when the form
' opens, and disposes the form if any of them fails to load or comes back empty. Navigation links
' then act on the shared reading table DsApoio.leitura. Loading a batch through frmCarregaLote is
' allowed only while that table is empty. Clearing asks for confirmation and resets the two count
' labels.
Imports DalreNix
Imports DevExpress.XtraEditors

Namespace DalreNix
Public Class frmAnalisadorArquivos


    ''' <summary>
    ''' These start empty and are replaced by carrega_tabelas_locais.
    ''' </summary>
    Dim tbTamanho As New DataTable
    Dim tbGrupo As New DataTable
    Dim tbMarca As New DataTable

    Private Sub frmAnalizadorArquivos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'zera qtde de produtos encontrados e não encontrados 
        LabelControl1.Text = ""
        LabelControl2.Text = ""

        'carrega tabelas auxiliares
        If Not carrega_tabelas_locais() Then

            ' Disposing inside Load closes the form before it is used when the lookups are
            ' unavailable.
            Me.Dispose()
        End If

    End Sub

    Function carrega_tabelas_locais() As Boolean

        ' Each load of the lookups also discards any current reading.
        DsApoio.leitura.Rows.Clear()

        tbTamanho.Rows.Clear()
        tbGrupo.Rows.Clear()
        tbMarca.Rows.Clear()

        Try
            Rotinas.exibir_aguardando()

            ' Each call returns a new table that replaces the cleared one.
            tbTamanho = RotinasDados.carrega_cadastro_padrao("tamanho", "descricao", "")
            tbGrupo = RotinasDados.carrega_cadastro_padrao("grupo", "descricao", "")
            tbMarca = RotinasDados.carrega_cadastro_padrao("marca", "descricao", "")


            ' The wait indicator is closed here on success and in the Catch on failure.
            Rotinas.fechar_aguardando()

            ' Or evaluates all three checks, and any single empty table fails the whole load.
            If Rotinas.tb_Vazia(tbTamanho) Or Rotinas.tb_Vazia(tbGrupo) Or Rotinas.tb_Vazia(tbMarca) Then

                Rotinas.erro_comum("Não foi possível carregar tabelas locais.")
                Return False

            End If

            MarcaBindingSource.DataSource = tbMarca
            GrupoBindingSource.DataSource = tbGrupo
            TamanhoBindingSource.DataSource = tbTamanho

            Return True

        Catch ex As Exception

            Rotinas.fechar_aguardando()
            Rotinas.erro_comum(ex.Message)
            Return False

        End Try

    End Function

    Private Sub navCarregar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCarregar.LinkClicked

        ' A new batch is never added to an existing reading.
        If DsApoio.leitura.Rows.Count <> 0 Then

            Rotinas.mensagem("Atenção!", "Para carregar um arquivo você deve limpar a leitura atual.")
        Else

            'carrega um lote e gera uma nova leitura
            VariaveisPublicas.wc_nomeform = Me.Name
            frmCarregaLote.ShowDialog()

        End If

    End Sub

    Private Sub navLimpar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navLimpar.LinkClicked

        ' With nothing to clear, no confirmation is shown.
        If DsApoio.leitura.Rows.Count = 0 Then Exit Sub

        If Rotinas.confirma("Limpar Leitura", "Pode limpar a leitura ?") Then

            DsApoio.leitura.Rows.Clear()

            'zera qtde de produtos encontrados e não encontrados 
            LabelControl1.Text = ""
            LabelControl2.Text = ""


        End If


    End Sub

    Private Sub navSair_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navSair.LinkClicked

        Me.Dispose()


    End Sub
End Class
End Namespace
