' Declares an empty public class with no members and no explicit base type.
Imports DevExpress.XtraReports.UI
Namespace DalreNix
Public Class rptTorlaRasTextoDePor


End Class
End Namespace
