Namespace DalreNix
' DarumaFrameWork.dll entry points for the Daruma SAT, as called by EmitirSAT_Daruma and frmOperacoesSAT; each returns the device code (1 = ok).
Public Class DeclaraDarumaFrameWork
    Public Declare Function aCFAbrir_SAT_Daruma Lib "DarumaFrameWork.dll" (ByVal pszCPF As String, ByVal pszNome As String, ByVal pszEndereco As String) As Integer
    Public Declare Function aCFeVender_SAT_Daruma Lib "DarumaFrameWork.dll" (ByVal pszDados As String) As Integer
    Public Declare Function aCFeTotalizar_SAT_Daruma Lib "DarumaFrameWork.dll" (ByVal pszDados As String) As Integer
    Public Declare Function aCFEfetuarPagamento_SAT_Daruma Lib "DarumaFrameWork.dll" (ByVal pszForma As String, ByVal pszValor As String, ByVal pszInfo As String) As Integer
    Public Declare Function tCFEncerrar_SAT_Daruma Lib "DarumaFrameWork.dll" (ByVal pszCupomAdicional As String, ByVal pszInfoAdicional As String) As Integer
    Public Declare Function tCFeCancelar_SAT_Daruma Lib "DarumaFrameWork.dll" () As Integer
    Public Declare Function iReimprimirUltimoCFe_SAT_Daruma Lib "DarumaFrameWork.dll" () As Integer
    Public Declare Function iImprimirCFe_SAT_Daruma Lib "DarumaFrameWork.dll" (ByVal pszPathXMLVenda As String, ByVal iTipo As Integer) As Integer
    Public Declare Function rVerificarComunicacao_SAT_Daruma Lib "DarumaFrameWork.dll" () As Integer
End Class
End Namespace
