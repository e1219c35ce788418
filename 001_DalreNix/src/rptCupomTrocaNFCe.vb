Namespace DalreNix
' Exchange receipt of an NFC-e sale (RotinasNFCe.imprimir_nfce_venda): the rptCupomTroca layout.
Public Class rptCupomTrocaNFCe
    Inherits rptCupomTroca
End Class
End Namespace
