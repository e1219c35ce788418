Namespace DalreNix
' Synovo instalment simulation (frmSynovo): one line per row of DsVenda's synovo table.
Public Class rptSynovo

End Class
End Namespace
