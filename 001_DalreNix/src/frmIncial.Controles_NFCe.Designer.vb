Namespace DalreNix
Partial Class frmIncial
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarButtonItem88 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem89 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem90 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem91 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem92 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem93 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem11 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem94 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem95 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem96 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem97 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdNotasPendentesEmissao As System.Windows.Forms.Button
    Friend WithEvents ribRPE As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmdRPE_Fatura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRPE_Simular As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmdRPE_PagarFatura As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TimerNFCeRetornaOnLine As System.Windows.Forms.Timer
    Friend WithEvents TimerNFCeTransmiteContingencia As System.Windows.Forms.Timer
    Friend WithEvents fraNFCe As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblStatusNFCe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInicioOffLine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraNFCeOffLine As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblOffline As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraNFCeCorrigir As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblOfflineerro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLimbo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOfflinedata As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAvisoOffline As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraAvisoOffLine As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraAvisoErroOffline As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraAvisoCertificado As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblAvisoCertificado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem98 As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
