Namespace DalreNix
' Fiscal receipt on dsCupomFiscal (cabecSAT, itemSAT, cupom_formas); rptSAT, rptNFCe, rptSATCancelamento and rptCupomTroca inherit it.
Public Class rptCupomFiscal

End Class
End Namespace
