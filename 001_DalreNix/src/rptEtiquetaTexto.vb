Namespace DalreNix
' Free-text label (linha1..3 of frmImprimeEtiquetaPreco go to marca, modelocurto, modelo); the stores' TextoLivre labels inherit it.
Public Class rptEtiquetaTexto

End Class
End Namespace
