' Declares the rptPelratec class in the DalreNix namespace, importing DevExpress XtraReports UI
' types.
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Public Class rptPelratec

End Class
End Namespace
