Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Namespace DalreNix
Partial Public Class frmIncial
    Inherits DevExpress.XtraEditors.XtraForm

End Class
End Namespace
