Imports System.Runtime.InteropServices

Namespace DalreNix
' On-line instance of the ACBr NFC-e library (ACBrNFe32.dll), declared like ACbrClasseOff.
Public Class ACbrClasse

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Inicializar(ByVal eArqConfig As String, ByVal eChaveCrypt As String) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Finalizar() As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ConfigGravarValor(ByVal eSessao As String, ByVal eChave As String, ByVal SValor As String) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ConfigGravar(ByVal eArqConfig As String) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_StatusServico(ByVal sResposta As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_CarregarINI(ByVal eArquivoOuINI As String) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Enviar(ByVal ALote As Integer, ByVal AImprimir As Boolean, ByVal ASincrono As Boolean,
                                    ByVal AZipado As Boolean, ByVal sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_LimparLista() As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Inutilizar(ByVal ACNPJ As String, ByVal AJustificativa As String, ByVal Ano As Integer, ByVal Modelo As Integer,
                                          ByVal Serie As Integer, ByVal NumeroInicial As Integer,
                                          ByVal NumeroFinal As Integer, sResposta As System.Text.StringBuilder,
                                          ByRef esTamanho As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Cancelar(ByVal eChave As String, ByVal AJustificativa As String, ByVal eCNPJ As String, ByVal ALote As Integer, sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_CarregarXML(ByVal eArquivoOuXML As String) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_UltimoRetorno(ByVal buffer As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Assinar() As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_GravarXml(ByVal AIndex As Integer, ByVal eNomeArquivo As String, ByVal ePathArquivo As String) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ObterXml(ByVal AIndex As Integer, ByVal sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_GerarChave(ByVal ACodigoUF As Integer, ByVal ACodigoNumerico As Integer, ByVal AModelo As Integer, ASerie As Integer, ByVal ANumero As Integer,
                                          ByVal ATpEmi As Integer, ByVal AEmissao As String, ByVal ACNPJCPF As String,
                                          sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Consultar(ByVal eChaveOuNFe As String, ByVal AExtrairEventos As Boolean, sResposta As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  <DllImport("ACBrNFe32.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_DistribuicaoDFePorUltNSU(ByVal AcUFAutor As Integer, ByVal eCNPJCPF As String, ByVal eultNSU As String, sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

End Class
End Namespace
