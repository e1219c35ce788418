' Stand-in for the vendor's admin/licence web service (AdmServiceNV.asmx), a licence server:
' it refuses every licence and activation request; the other operations answer from the client's
' head-office database (DB<registration>) on the SQL Server named on the command line.
' Usage: AdmServiceNV.exe <port> <sql server, e.g. 127.0.0.1,14330> [user] [password]
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports DalreNix.webAdmLordaNor

Public Class AdmServiceNV
    Implements AdmServiceNVSoap

    Public Shared SqlServer As String, SqlUser As String = "sa", SqlPassword As String = ""

    ' The programs send the registration plus 1357924, as the real service expects.
    Private Shared Function Cliente(ByVal wn_registro As Integer) As String
        Return "User ID=" & SqlUser & ";PWD=" & SqlPassword & ";Initial Catalog=DB" & (wn_registro - 1357924) & ";Connect Timeout=10;Data Source=" & SqlServer
    End Function

    Private Shared Function Recusada() As DataTable
        Return New DataTable("licenca")
    End Function

    Public Function testar_conexao() As Boolean Implements AdmServiceNVSoap.testar_conexao
        Return True
    End Function

    Public Function testar_conexao_cliente(ByVal wn_registro As Integer) As Boolean Implements AdmServiceNVSoap.testar_conexao_cliente
        Try
            Using cn As New SqlConnection(Cliente(wn_registro))
                cn.Open()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function verificar_sigla_ok(ByVal wn_registro As Integer, ByVal wc_sigla As String) As DataTable Implements AdmServiceNVSoap.verificar_sigla_ok
        Dim tb As New DataTable("loja")
        Using da As New SqlDataAdapter("select * from loja where siglaloja=@psigla", Cliente(wn_registro))
            da.SelectCommand.Parameters.AddWithValue("psigla", wc_sigla)
            da.Fill(tb)
        End Using
        Return tb
    End Function

    ' Licences and activations: always refused.
    Public Function webvelmerex_verifica_licenca_disponivel_loja(ByVal wc_licenca As String) As DataTable Implements AdmServiceNVSoap.webvelmerex_verifica_licenca_disponivel_loja
        Return Recusada()
    End Function
    Public Function webvelmerex_verifica_licenca_disponivel(ByVal wc_licenca As String) As DataTable Implements AdmServiceNVSoap.webvelmerex_verifica_licenca_disponivel
        Return Recusada()
    End Function
    Public Function webvelmerex_ativacao_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer, ByVal wc_nlicenca As String, ByVal wc_fantasia As String) As DataTable Implements AdmServiceNVSoap.webvelmerex_ativacao_loja
        Return Recusada()
    End Function
    Public Function webvelmerex_licencas_da_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As DataTable Implements AdmServiceNVSoap.webvelmerex_licencas_da_loja
        Return Recusada()
    End Function
    Public Function webvelmerex_confirma_licenca_loja(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements AdmServiceNVSoap.webvelmerex_confirma_licenca_loja
        Return False
    End Function
    Public Function webvelmerex_confirma_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements AdmServiceNVSoap.webvelmerex_confirma_licenca
        Return False
    End Function
    Public Function webvelmerex_atualiza_licenca(ByVal wc_estacao As String, ByVal wc_nlicenca As String, ByVal wc_maquina As String) As Boolean Implements AdmServiceNVSoap.webvelmerex_atualiza_licenca
        Return False
    End Function
    Public Function webvelmerex_validacao_cliente(ByVal wn_codigocliente As Integer) As Boolean Implements AdmServiceNVSoap.webvelmerex_validacao_cliente
        Return False
    End Function
    Public Function webvelmerex_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As Boolean Implements AdmServiceNVSoap.webvelmerex_ativacao_retaguarda
        Return False
    End Function
    Public Function webvelmerex_fechar_loja(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements AdmServiceNVSoap.webvelmerex_fechar_loja
        Return False
    End Function
    Public Function webvelmerex_cancelar_licenca(ByVal wn_codigolicenca As Integer) As Boolean Implements AdmServiceNVSoap.webvelmerex_cancelar_licenca
        Return False
    End Function
    Public Function webvelmerex_aprovar_licenca(ByVal wn_codigolicenca As Integer) As Boolean Implements AdmServiceNVSoap.webvelmerex_aprovar_licenca
        Return False
    End Function
    Public Function webvelmerex_licencas_liberar_todas(ByVal wn_codigocliente As Integer, ByVal wn_codigoloja As Integer) As Boolean Implements AdmServiceNVSoap.webvelmerex_licencas_liberar_todas
        Return False
    End Function
    Public Function webvelmerex_criar_grupo_licencas(ByVal wn_codigocliente As Integer, ByVal wn_qtd As Integer, ByVal wn_adm As Integer, ByVal wn_caixa As Integer, ByVal wn_pdv As Integer) As String Implements AdmServiceNVSoap.webvelmerex_criar_grupo_licencas
        Return ""
    End Function
    Public Function webvelmerex_auxiliarsenha(ByVal wn_registro As Integer, ByVal wn_auxsenha As Integer) As String Implements AdmServiceNVSoap.webvelmerex_auxiliarsenha
        Return ""
    End Function

    ' NCM and label look-ups are the data centre's own tables: not served here.
    Public Function webvelmerex_verifica_ncm(ByVal wc_ncm As String) As Boolean Implements AdmServiceNVSoap.webvelmerex_verifica_ncm
        Throw New NotSupportedException("verifica_ncm")
    End Function
    Public Function webvelmerex_verifica_ncm_tributos(ByVal wc_ncm As String) As DataTable Implements AdmServiceNVSoap.webvelmerex_verifica_ncm_tributos
        Throw New NotSupportedException("verifica_ncm_tributos")
    End Function
    Public Function webvelmerex_verifica_lista_ncm(ByVal tbNCM As DataTable) As DataTable Implements AdmServiceNVSoap.webvelmerex_verifica_lista_ncm
        Throw New NotSupportedException("verifica_lista_ncm")
    End Function
    Public Function webvelmerex_verifica_lista_ncm_impostos(ByVal tbNCM As DataTable) As DataSet Implements AdmServiceNVSoap.webvelmerex_verifica_lista_ncm_impostos
        Throw New NotSupportedException("verifica_lista_ncm_impostos")
    End Function
    Public Function webvelmerex_etiquetasclientes() As DataTable Implements AdmServiceNVSoap.webvelmerex_etiquetasclientes
        Throw New NotSupportedException("etiquetasclientes")
    End Function

    Public Shared Sub Main(ByVal args() As String)
        SqlServer = args(1)
        If args.Length > 2 Then SqlUser = args(2)
        If args.Length > 3 Then SqlPassword = args(3)
        Dim url As String = "http://127.0.0.1:" & args(0) & "/AdmLordaNor/AdmServiceNV.asmx"
        Using host As New ServiceHost(GetType(AdmServiceNV), New Uri(url))
            Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue}
            host.AddServiceEndpoint(GetType(AdmServiceNVSoap), binding, "")
            host.Open()
            Console.WriteLine("AdmServiceNV stand-in listening on " & url)
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Using
    End Sub
End Class
