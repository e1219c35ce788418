Imports System.Runtime.InteropServices

Namespace DalreNix
''' <summary>
''' This class has only shared native declarations and no fields, so any state kept between calls,
''' such as configuration, loaded invoices and events, lives inside the native library.
''' </summary>
Public Class ACbrClasseOff


  ''' <summary>
  ''' Every entry point is declared Cdecl, so the caller clears the stack. If this does not match
  ''' the DLL's exports, the stack is corrupted on return. Strings use the default ANSI marshalling,
  ''' so characters outside the system code page do not reach the library intact.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Inicializar(ByVal eArqConfig As String, ByVal eChaveCrypt As String) As IntPtr
  End Function

  ''' <summary>
  ''' Takes no arguments, so it acts only on state the native library already holds; this class
  ''' returns its IntPtr result to the caller without reading it.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Finalizar() As IntPtr
  End Function

  ''' <summary>
  ''' Section, key and value all go in as ANSI strings, so a numeric setting must be turned into
  ''' text by the caller before the call.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ConfigGravarValor(ByVal eSessao As String, ByVal eChave As String, ByVal SValor As String) As IntPtr
  End Function

  ''' <summary>
  ''' The only argument is a file path; anything written there comes from values the library holds,
  ''' such as those set through NFE_ConfigGravarValor.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ConfigGravar(ByVal eArqConfig As String) As IntPtr
  End Function

  ''' <summary>
  ''' Reads configuration from the given path into the library; this class keeps no copy of what was
  ''' read.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ConfigLer(ByVal eArqConfig As String) As IntPtr
  End Function

  ''' <summary>
  ''' sValor is an output buffer the marshaller sizes from the StringBuilder's capacity, and
  ''' bufferLen goes by reference so the library can write a length back. Set the capacity to at
  ''' least bufferLen before calling.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ConfigLerValor(ByVal eSessao As String, ByVal eChave As String, ByVal sValor As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' Uses the same buffer and length pair as NFE_ConfigLerValor; there are no other inputs, so
  ''' anything else the call needs must come from state inside the library.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_StatusServico(ByVal sResposta As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' AIndex selects an entry by position in a list kept inside the library; the file name and
  ''' folder path go as separate strings.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_GravaIni(ByVal AIndex As Integer, ByVal eNomeArquivo As String, ByVal ePathArquivo As String) As IntPtr
  End Function

  ''' <summary>
  ''' One string is named for either a file path or INI text, and it is passed as is; whatever it
  ''' loads stays inside the library.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_CarregarINI(ByVal eArquivoOuINI As String) As IntPtr
  End Function

  ''' <summary>
  ''' The three Boolean flags use default P/Invoke marshalling, which passes each as a 4-byte Win32
  ''' BOOL (0 or 1); esTamanho is the in/out length for the sResposta buffer.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Enviar(ByVal ALote As Integer, ByVal AImprimir As Boolean, ByVal ASincrono As Boolean,
                                    ByVal AZipado As Boolean, ByVal sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' Takes no arguments and acts on a list held inside the library; events have their own clearing
  ''' call, NFE_LimparListaEventos.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_LimparLista() As IntPtr
  End Function

  ''' <summary>
  ''' The result comes back only through sResposta and esTamanho, so size the StringBuilder before
  ''' the call.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ObterCertificados(ByVal sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' Year, model, series and the first and last numbers go as 32-bit integers; sResposta lacks
  ''' ByVal, but VB passes by value by default and StringBuilder still marshals as a buffer the
  ''' library fills.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Inutilizar(ByVal ACNPJ As String, ByVal AJustificativa As String, ByVal Ano As Integer, ByVal Modelo As Integer,
                                          ByVal Serie As Integer, ByVal NumeroInicial As Integer,
                                          ByVal NumeroFinal As Integer, sResposta As System.Text.StringBuilder,
                                          ByRef esTamanho As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' The key, justification and CNPJ go in as strings and ALote as an integer; the reply comes back
  ''' through the buffer and length pair.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Cancelar(ByVal eChave As String, ByVal AJustificativa As String, ByVal eCNPJ As String, ByVal ALote As Integer, sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' The preview, consumer-copy and simplified flags are declared as String rather than Boolean, so
  ''' callers pass their text form; there is no response buffer, only the IntPtr result.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Imprimir(ByVal cImpressora As String, ByVal nNumCopias As Integer, ByVal cProtocolo As String, ByVal bMostrarPreview As String,
                                      ByVal cMarcaDagu As String, ByVal bViaConsumidor As String, ByVal bSimplificado As String) As IntPtr
  End Function

  ''' <summary>
  ''' Like NFE_CarregarINI, it takes one string that may name a file or carry XML text, and what it
  ''' loads is held in the library.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_CarregarXML(ByVal eArquivoOuXML As String) As IntPtr
  End Function

  ''' <summary>
  ''' No printer, copy count or other options are passed, so the output depends entirely on state
  ''' the library already holds.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ImprimirPDF() As IntPtr
  End Function

  ''' <summary>
  ''' The same rule applies here: size the buffer before the call and read the length the library
  ''' writes back into bufferLen.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_UltimoRetorno(ByVal buffer As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' This call takes no arguments, so it works on whatever invoices the library already holds from
  ''' earlier loading calls.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Assinar() As IntPtr
  End Function

  ''' <summary>
  ''' Has the same index, name and path parameters as NFE_GravaIni.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_GravarXml(ByVal AIndex As Integer, ByVal eNomeArquivo As String, ByVal ePathArquivo As String) As IntPtr
  End Function

  ''' <summary>
  ''' AIndex picks the entry, and the text comes back through the buffer instead of being written to
  ''' a path as with NFE_GravarXml.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_ObterXml(ByVal AIndex As Integer, ByVal sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' The numeric parts go as integers and the emission value and CNPJ/CPF as strings; ASerie lacks
  ''' ByVal, but VB's default still passes it by value.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_GerarChave(ByVal ACodigoUF As Integer, ByVal ACodigoNumerico As Integer, ByVal AModelo As Integer, ASerie As Integer, ByVal ANumero As Integer,
                                          ByVal ATpEmi As Integer, ByVal AEmissao As String, ByVal ACNPJCPF As String,
                                          sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' AExtrairEventos is marshalled as a 4-byte BOOL; eChaveOuNFe is a single string, and the reply
  ''' fills sResposta up to the capacity given.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_Consultar(ByVal eChaveOuNFe As String, ByVal AExtrairEventos As Boolean, sResposta As System.Text.StringBuilder, ByRef bufferLen As Integer) As IntPtr
  End Function

  ''' <summary>
  ''' Takes no arguments; the event list it acts on is held inside the library.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_LimparListaEventos() As IntPtr
  End Function

  ''' <summary>
  ''' Takes a file path or INI text for an event, loaded into library state apart from the invoice
  ''' loading done by NFE_CarregarINI.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_CarregarEventoINI(ByVal eArquivoOuINI As String) As IntPtr
  End Function

  ''' <summary>
  ''' Only the lot number is passed, so everything else it needs comes from library state; the reply
  ''' uses the same buffer and length pair as the other query calls.
  ''' </summary>
  <DllImport("ACBrNFe32off.dll", CallingConvention:=CallingConvention.Cdecl)>
  Public Shared Function NFE_EnviarEvento(ByVal ALote As Integer, ByVal sResposta As System.Text.StringBuilder, ByRef esTamanho As Integer) As IntPtr
  End Function

End Class
End Namespace
