Namespace DalreNix
' Results of RotinasComunicacao.validar_data_servidor.
Public Enum vbRmtValidarData
    iDivergente = 0
    iValido = 1
    iErro = 2
    iOffline = 3
End Enum
End Namespace
