Namespace DalreNix
Partial Class rptFechamentoCaixa
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
End Namespace
