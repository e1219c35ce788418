Namespace DalreNix
' Exchange voucher on dsImpressao's valetroca row (frmValeTrocaEmitir, frmValeTrocaAdm); rptValePresente inherits it.
Public Class rptValeTroca

End Class
End Namespace
