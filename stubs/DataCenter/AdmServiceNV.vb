' Stand-in for the vendor's admin/licence web service (AdmServiceNV.asmx), a licence server: it refuses every
' licence and activation request; the client look-ups answer from the client's head-office database, the NCM
' tax rates and the label layouts from the data centre's tables file (ncm, etiquetasclientes).
Imports System.Data.SqlClient

Module AdmServiceNV
    Function testar_conexao() As Boolean
        Return True
    End Function

    Function testar_conexao_cliente(wn_registro As Integer) As Boolean
        Try
            Using cn As New SqlConnection(Cliente(wn_registro))
                cn.Open()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Function verificar_sigla_ok(wn_registro As Integer, wc_sigla As String) As DataTable
        Dim tb As New DataTable("loja")
        Using da As New SqlDataAdapter("select * from loja where siglaloja=@psigla", Cliente(wn_registro))
            da.SelectCommand.Parameters.AddWithValue("psigla", wc_sigla)
            da.Fill(tb)
        End Using
        Return tb
    End Function

    ' Licences and the vendor's support counter-password: none is available, confirmed, renewed or given.
    Function webvelmerex_verifica_licenca_disponivel_loja(wc_licenca As String) As DataTable
        Return New DataTable("licenca")
    End Function
    Function webvelmerex_confirma_licenca_loja(wc_estacao As String, wc_nlicenca As String, wc_maquina As String) As Boolean
        Return False
    End Function
    Function webvelmerex_atualiza_licenca(wc_estacao As String, wc_nlicenca As String, wc_maquina As String) As Boolean
        Return False
    End Function
    Function webvelmerex_auxiliarsenha(wn_registro As Integer, wn_auxsenha As Integer) As String
        Return ""
    End Function

    ' An NCM code is valid when the ncm table has it (digits compared, "6109.10.00" = "61091000").
    Function webvelmerex_verifica_ncm(wc_ncm As String) As Boolean
        Return webvelmerex_verifica_ncm_tributos(wc_ncm).Rows.Count > 0
    End Function
    Function webvelmerex_verifica_ncm_tributos(wc_ncm As String) As DataTable
        Dim tb = Dados.Tables("ncm").Clone()
        For Each r As DataRow In Dados.Tables("ncm").Rows
            If Digitos(r("ncm")) = Digitos(wc_ncm) Then tb.ImportRow(r)
        Next
        Return tb
    End Function
    Private Function Digitos(wc As String) As String
        Return New String(wc.Where(AddressOf Char.IsDigit).ToArray())
    End Function

    Function webvelmerex_etiquetasclientes() As DataTable
        Return Dados.Tables("etiquetasclientes").Copy()
    End Function
End Module
