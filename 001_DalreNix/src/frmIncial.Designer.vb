Namespace DalreNix
Partial Class frmIncial
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: A procedure a seguir é exigida pelo Windows Form Designer
    'Você pode modificá-la usando o Windows Form Designer.  
    'Não a modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncial))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim ButtonImageOptions1 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim ButtonImageOptions2 As DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions = New DevExpress.XtraEditors.ButtonsPanelControl.ButtonImageOptions()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.pctLogo710x355 = New System.Windows.Forms.PictureBox()
        Me.lblVersao = New DevExpress.XtraEditors.LabelControl()
        Me.lblEstacao = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dsLocalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsLocal = New DalreNix.dsLocal()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup1 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonGroup3 = New DevExpress.XtraBars.BarButtonGroup()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem10 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem92 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem93 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem59 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem60 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem61 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem62 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem63 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem64 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem65 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem66 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem67 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem68 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem69 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem70 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem71 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem72 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem73 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem5 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem74 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem75 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem76 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem77 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem78 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem79 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem6 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem80 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem81 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem82 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem7 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem83 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem84 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem85 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem86 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem87 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem88 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem89 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem9 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem90 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem91 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem11 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem94 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem95 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem96 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem97 = New DevExpress.XtraBars.BarButtonItem()
        Me.ribRPE = New DevExpress.XtraBars.BarSubItem()
        Me.cmdRPE_Fatura = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRPE_Simular = New DevExpress.XtraBars.BarButtonItem()
        Me.cmdRPE_PagarFatura = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem98 = New DevExpress.XtraBars.BarButtonItem()
        Me.Caixa = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemRibbonSearchEdit1 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.RepositoryItemRibbonSearchEdit2 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.RepositoryItemRibbonSearchEdit3 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.fraNFCe = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.fraAvisoCertificado = New DevExpress.XtraEditors.PanelControl()
        Me.lblAvisoCertificado = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.fraAvisoErroOffline = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.fraAvisoOffLine = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAvisoOffline = New DevExpress.XtraEditors.LabelControl()
        Me.fraNFCeCorrigir = New DevExpress.XtraEditors.GroupControl()
        Me.lblOfflineerro = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblLimbo = New DevExpress.XtraEditors.LabelControl()
        Me.fraNFCeOffLine = New DevExpress.XtraEditors.GroupControl()
        Me.lblOfflinedata = New DevExpress.XtraEditors.LabelControl()
        Me.lblOffline = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblInicioOffLine = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusNFCe = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.barraComunicacao = New DevExpress.XtraEditors.ProgressBarControl()
        Me.cmdComunicacao = New System.Windows.Forms.Button()
        Me.fraAvisosComunicacao = New DevExpress.XtraEditors.PanelControl()
        Me.cmdNotasPendentesEmissao = New System.Windows.Forms.Button()
        Me.cmdAvisoPreco = New System.Windows.Forms.Button()
        Me.cmdVistarTrocas = New System.Windows.Forms.Button()
        Me.cmdAvisoPedidoAberto = New System.Windows.Forms.Button()
        Me.cmdAvisoTransferencia = New System.Windows.Forms.Button()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.lblUsuario = New DevExpress.XtraEditors.HyperlinkLabelControl()
        Me.RepositoryItemRibbonSearchEdit4 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.RepositoryItemRibbonSearchEdit5 = New DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.TimerNFCeRetornaOnLine = New System.Windows.Forms.Timer(Me.components)
        Me.TimerNFCeTransmiteContingencia = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsLocalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLocal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRibbonSearchEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRibbonSearchEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRibbonSearchEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraNFCe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNFCe.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.fraAvisoCertificado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAvisoCertificado.SuspendLayout()
        CType(Me.fraAvisoErroOffline, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAvisoErroOffline.SuspendLayout()
        CType(Me.fraAvisoOffLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAvisoOffLine.SuspendLayout()
        CType(Me.fraNFCeCorrigir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNFCeCorrigir.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.fraNFCeOffLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraNFCeOffLine.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.barraComunicacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraAvisosComunicacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraAvisosComunicacao.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.RepositoryItemRibbonSearchEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRibbonSearchEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctLogo710x355
        '
        Me.pctLogo710x355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctLogo710x355.Location = New System.Drawing.Point(1137, 279)
        Me.pctLogo710x355.Name = "pctLogo710x355"
        Me.pctLogo710x355.Size = New System.Drawing.Size(100, 50)
        Me.pctLogo710x355.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pctLogo710x355.TabIndex = 59
        Me.pctLogo710x355.TabStop = False
        Me.pctLogo710x355.Visible = False
        '
        'lblVersao
        '
        Me.lblVersao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersao.Appearance.Options.UseFont = True
        Me.lblVersao.Appearance.Options.UseTextOptions = True
        Me.lblVersao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVersao.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblVersao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVersao.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblVersao.Location = New System.Drawing.Point(0, 36)
        Me.lblVersao.Name = "lblVersao"
        Me.lblVersao.Size = New System.Drawing.Size(307, 20)
        Me.lblVersao.TabIndex = 2
        Me.lblVersao.Text = "Versão 9.99 A"
        '
        'lblEstacao
        '
        Me.lblEstacao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstacao.Appearance.Options.UseFont = True
        Me.lblEstacao.Appearance.Options.UseTextOptions = True
        Me.lblEstacao.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstacao.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEstacao.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstacao.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblEstacao.Location = New System.Drawing.Point(0, 0)
        Me.lblEstacao.Name = "lblEstacao"
        Me.lblEstacao.Size = New System.Drawing.Size(307, 23)
        Me.lblEstacao.TabIndex = 0
        Me.lblEstacao.Text = "LOJA01 | CAIXA CX01 | FECHADO"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl1.Location = New System.Drawing.Point(808, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(290, 61)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Software LORDANOR"
        '
        'dsLocalBindingSource
        '
        Me.dsLocalBindingSource.DataMember = "parametros"
        Me.dsLocalBindingSource.DataSource = Me.DsLocal
        '
        'DsLocal
        '
        Me.DsLocal.DataSetName = "dsLocal"
        Me.DsLocal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer1
        '
        Me.Timer1.Interval = 300000
        '
        'RibbonControl1
        '
        Me.RibbonControl1.BackColor = System.Drawing.Color.White
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonGroup1, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonGroup2, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarSubItem1, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonGroup3, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarSubItem2, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarSubItem3, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarButtonItem58, Me.BarButtonItem59, Me.BarButtonItem60, Me.BarButtonItem61, Me.BarButtonItem62, Me.BarButtonItem63, Me.BarButtonItem64, Me.BarButtonItem65, Me.BarButtonItem66, Me.BarButtonItem67, Me.BarButtonItem68, Me.BarButtonItem69, Me.BarSubItem4, Me.BarButtonItem70, Me.BarButtonItem71, Me.BarButtonItem72, Me.BarButtonItem73, Me.BarSubItem5, Me.BarButtonItem74, Me.BarButtonItem75, Me.BarButtonItem76, Me.BarButtonItem77, Me.BarButtonItem78, Me.BarButtonItem79, Me.BarSubItem6, Me.BarButtonItem80, Me.BarButtonItem81, Me.BarButtonItem82, Me.BarSubItem7, Me.BarButtonItem83, Me.BarButtonItem84, Me.BarSubItem8, Me.BarButtonItem85, Me.BarButtonItem86, Me.BarButtonItem87, Me.BarButtonItem88, Me.BarButtonItem89, Me.BarSubItem9, Me.BarButtonItem90, Me.BarButtonItem91, Me.BarSubItem10, Me.BarButtonItem92, Me.BarButtonItem93, Me.BarSubItem11, Me.BarButtonItem94, Me.BarButtonItem95, Me.BarButtonItem96, Me.BarButtonItem97, Me.ribRPE, Me.cmdRPE_Fatura, Me.cmdRPE_Simular, Me.cmdRPE_PagarFatura, Me.BarButtonItem98})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 117
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.BarButtonItem88)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.Caixa, Me.RibbonPage2, Me.RibbonPage1, Me.RibbonPage3})
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarButtonItem98)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarButtonItem96)
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonControl1.SearchItemPosition = DevExpress.XtraBars.Ribbon.SearchItemPosition.OppositePageLocation
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1098, 173)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Fechar Venda"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.ImageOptions.Image = My.Resources.Resources.cifrao24
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Abrir Caixa"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Fechar Caixa"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Consulta Preço"
        Me.BarButtonItem4.Id = 4
        Me.BarButtonItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonGroup1
        '
        Me.BarButtonGroup1.Caption = "Teste"
        Me.BarButtonGroup1.Id = 5
        Me.BarButtonGroup1.ImageOptions.Image = My.Resources.Resources._01_13
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Fechar Venda"
        Me.BarButtonItem5.Id = 6
        Me.BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Fechar"
        Me.BarButtonItem6.Id = 7
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Outras Operações"
        Me.BarButtonItem7.Id = 8
        Me.BarButtonItem7.ImageOptions.Image = My.Resources.Resources.Cifrao48
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.BarButtonItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Outras Operações"
        Me.BarButtonItem8.Id = 9
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Vale & Troca"
        Me.BarButtonItem9.Id = 10
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.ActAsDropDown = True
        Me.BarButtonItem10.Caption = "Vale & Presente"
        Me.BarButtonItem10.Id = 11
        Me.BarButtonItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Crediário"
        Me.BarButtonItem11.Id = 12
        Me.BarButtonItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        Me.BarButtonItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Relatório de Caixa"
        Me.BarButtonItem12.Id = 13
        Me.BarButtonItem12.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Caixa por Estação"
        Me.BarButtonItem13.Id = 14
        Me.BarButtonItem13.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "BarButtonItem14"
        Me.BarButtonItem14.Id = 15
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "Despesas de Funcionários"
        Me.BarButtonItem15.Id = 16
        Me.BarButtonItem15.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem15.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem15.Name = "BarButtonItem15"
        Me.BarButtonItem15.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "BarButtonItem16"
        Me.BarButtonItem16.Id = 17
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Efetivar Vale Mercadoria"
        Me.BarButtonItem17.Id = 18
        Me.BarButtonItem17.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem17.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem17.Name = "BarButtonItem17"
        Me.BarButtonItem17.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Movimento do Caixa"
        Me.BarButtonItem18.Id = 19
        Me.BarButtonItem18.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem18.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem18.Name = "BarButtonItem18"
        Me.BarButtonItem18.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "Receber Mercadoria"
        Me.BarButtonItem19.Id = 20
        Me.BarButtonItem19.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem19.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem19.Name = "BarButtonItem19"
        Me.BarButtonItem19.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "Lançar Nota Fiscal"
        Me.BarButtonItem20.Id = 21
        Me.BarButtonItem20.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem20.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem20.Name = "BarButtonItem20"
        Me.BarButtonItem20.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "Sacola Cliente"
        Me.BarButtonItem21.Id = 22
        Me.BarButtonItem21.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem21.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "BarButtonItem22"
        Me.BarButtonItem22.Id = 23
        Me.BarButtonItem22.Name = "BarButtonItem22"
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "Gerenciar TEF"
        Me.BarButtonItem23.Id = 24
        Me.BarButtonItem23.ImageOptions.Image = My.Resources.Resources._04_332
        Me.BarButtonItem23.Name = "BarButtonItem23"
        Me.BarButtonItem23.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "NFC-e"
        Me.BarButtonItem24.Id = 25
        Me.BarButtonItem24.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem24.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem24.Name = "BarButtonItem24"
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "TEF"
        Me.BarButtonItem25.Id = 26
        Me.BarButtonItem25.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem25.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem25.Name = "BarButtonItem25"
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "Consulta Estoque"
        Me.BarButtonItem26.Id = 27
        Me.BarButtonItem26.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem26.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem26.Name = "BarButtonItem26"
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "Cadastro de Clientes"
        Me.BarButtonItem27.Id = 28
        Me.BarButtonItem27.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem27.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem27.Name = "BarButtonItem27"
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "Outras Operações"
        Me.BarButtonItem28.Id = 29
        Me.BarButtonItem28.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem28.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem28.Name = "BarButtonItem28"
        Me.BarButtonItem28.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonGroup2
        '
        Me.BarButtonGroup2.Caption = "BarButtonGroup2"
        Me.BarButtonGroup2.Id = 30
        Me.BarButtonGroup2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonGroup2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        Me.BarButtonGroup2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "teste 1"
        Me.BarButtonItem29.Id = 31
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "BarButtonItem30"
        Me.BarButtonItem30.Id = 32
        Me.BarButtonItem30.Name = "BarButtonItem30"
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "BarButtonItem31"
        Me.BarButtonItem31.Id = 33
        Me.BarButtonItem31.Name = "BarButtonItem31"
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "BarButtonItem32"
        Me.BarButtonItem32.Id = 34
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Outras Operações"
        Me.BarSubItem1.Id = 35
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem33), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem34), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem35)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "Sangria"
        Me.BarButtonItem33.Id = 36
        Me.BarButtonItem33.Name = "BarButtonItem33"
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "Pagamento"
        Me.BarButtonItem34.Id = 37
        Me.BarButtonItem34.Name = "BarButtonItem34"
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "Recebimento"
        Me.BarButtonItem35.Id = 38
        Me.BarButtonItem35.Name = "BarButtonItem35"
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "BarButtonItem36"
        Me.BarButtonItem36.Id = 39
        Me.BarButtonItem36.Name = "BarButtonItem36"
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Caption = "Novo & Pedido"
        Me.BarButtonItem37.Id = 40
        Me.BarButtonItem37.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem37.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem37.Name = "BarButtonItem37"
        Me.BarButtonItem37.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Caption = "Consulta Pedidos"
        Me.BarButtonItem38.Id = 41
        Me.BarButtonItem38.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem38.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem38.Name = "BarButtonItem38"
        Me.BarButtonItem38.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "Vale & Mercadoria"
        Me.BarButtonItem39.Id = 42
        Me.BarButtonItem39.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem39.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem39.Name = "BarButtonItem39"
        Me.BarButtonItem39.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Caption = "Transferências"
        Me.BarButtonItem40.Id = 43
        Me.BarButtonItem40.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem40.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem40.Name = "BarButtonItem40"
        Me.BarButtonItem40.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "Defeitos"
        Me.BarButtonItem41.Id = 44
        Me.BarButtonItem41.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem41.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem41.Name = "BarButtonItem41"
        Me.BarButtonItem41.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Caption = "Alterações de Preço"
        Me.BarButtonItem42.Id = 45
        Me.BarButtonItem42.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem42.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem42.Name = "BarButtonItem42"
        Me.BarButtonItem42.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "Bancas"
        Me.BarButtonItem43.Id = 46
        Me.BarButtonItem43.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem43.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem43.Name = "BarButtonItem43"
        Me.BarButtonItem43.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Caption = "Produtos em Promoção"
        Me.BarButtonItem44.Id = 47
        Me.BarButtonItem44.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem44.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem44.Name = "BarButtonItem44"
        Me.BarButtonItem44.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "Listagem de Estoque"
        Me.BarButtonItem45.Id = 48
        Me.BarButtonItem45.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem45.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem45.Name = "BarButtonItem45"
        Me.BarButtonItem45.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Caption = "Entrada de Produto"
        Me.BarButtonItem46.Id = 49
        Me.BarButtonItem46.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem46.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem46.Name = "BarButtonItem46"
        Me.BarButtonItem46.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonGroup3
        '
        Me.BarButtonGroup3.Caption = "Etiquetas"
        Me.BarButtonGroup3.Id = 50
        Me.BarButtonGroup3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonGroup3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        Me.BarButtonGroup3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Caption = "BarButtonItem47"
        Me.BarButtonItem47.Id = 51
        Me.BarButtonItem47.Name = "BarButtonItem47"
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Caption = "BarButtonItem48"
        Me.BarButtonItem48.Id = 52
        Me.BarButtonItem48.Name = "BarButtonItem48"
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Caption = "BarButtonItem49"
        Me.BarButtonItem49.Id = 53
        Me.BarButtonItem49.Name = "BarButtonItem49"
        '
        'BarButtonItem50
        '
        Me.BarButtonItem50.Caption = "BarButtonItem50"
        Me.BarButtonItem50.Id = 54
        Me.BarButtonItem50.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem50.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem50.Name = "BarButtonItem50"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Etiquetas"
        Me.BarSubItem2.Id = 55
        Me.BarSubItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem51), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem52), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem10)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Caption = "Etiquetas por Modelo"
        Me.BarButtonItem51.Id = 56
        Me.BarButtonItem51.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem51.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem51.Name = "BarButtonItem51"
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Caption = "Etiquetas Variadas"
        Me.BarButtonItem52.Id = 57
        Me.BarButtonItem52.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem52.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem52.Name = "BarButtonItem52"
        '
        'BarSubItem10
        '
        Me.BarSubItem10.Caption = "Outras Etiquetas"
        Me.BarSubItem10.Id = 104
        Me.BarSubItem10.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem10.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem10.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem92), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem93)})
        Me.BarSubItem10.Name = "BarSubItem10"
        '
        'BarButtonItem92
        '
        Me.BarButtonItem92.Caption = "Vitrine"
        Me.BarButtonItem92.Id = 105
        Me.BarButtonItem92.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem92.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem92.Name = "BarButtonItem92"
        '
        'BarButtonItem93
        '
        Me.BarButtonItem93.Caption = "Texto Livre"
        Me.BarButtonItem93.Id = 106
        Me.BarButtonItem93.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem93.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem93.Name = "BarButtonItem93"
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "Outras Etiquetas"
        Me.BarButtonItem53.Id = 58
        Me.BarButtonItem53.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem53.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem53.Name = "BarButtonItem53"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Consultas"
        Me.BarSubItem3.Id = 59
        Me.BarSubItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem54), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem55), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem56), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem57), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem58), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem59)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "Metas de Venda"
        Me.BarButtonItem54.Id = 60
        Me.BarButtonItem54.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem54.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem54.Name = "BarButtonItem54"
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Caption = "Vendas Acumuladas"
        Me.BarButtonItem55.Id = 61
        Me.BarButtonItem55.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem55.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem55.Name = "BarButtonItem55"
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Caption = "Vendas Detalhadas"
        Me.BarButtonItem56.Id = 62
        Me.BarButtonItem56.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem56.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem56.Name = "BarButtonItem56"
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Caption = "Gráfico de Vendas"
        Me.BarButtonItem57.Id = 63
        Me.BarButtonItem57.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem57.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem57.Name = "BarButtonItem57"
        '
        'BarButtonItem58
        '
        Me.BarButtonItem58.Caption = "Melhores Modelos"
        Me.BarButtonItem58.Id = 64
        Me.BarButtonItem58.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem58.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem58.Name = "BarButtonItem58"
        '
        'BarButtonItem59
        '
        Me.BarButtonItem59.Caption = "Consulta Vale Mercadoria"
        Me.BarButtonItem59.Id = 65
        Me.BarButtonItem59.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem59.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem59.Name = "BarButtonItem59"
        '
        'BarButtonItem60
        '
        Me.BarButtonItem60.Caption = "Notas Fiscais"
        Me.BarButtonItem60.Id = 66
        Me.BarButtonItem60.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem60.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem60.Name = "BarButtonItem60"
        Me.BarButtonItem60.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem61
        '
        Me.BarButtonItem61.Caption = "Corrigir Nota"
        Me.BarButtonItem61.Id = 67
        Me.BarButtonItem61.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem61.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem61.Name = "BarButtonItem61"
        Me.BarButtonItem61.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem62
        '
        Me.BarButtonItem62.Caption = "Parametros Gerais"
        Me.BarButtonItem62.Id = 68
        Me.BarButtonItem62.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem62.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem62.Name = "BarButtonItem62"
        Me.BarButtonItem62.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem63
        '
        Me.BarButtonItem63.Caption = "Suporte Remoto"
        Me.BarButtonItem63.Id = 69
        Me.BarButtonItem63.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem63.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem63.Name = "BarButtonItem63"
        Me.BarButtonItem63.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem64
        '
        Me.BarButtonItem64.Caption = "BarButtonItem64"
        Me.BarButtonItem64.Id = 70
        Me.BarButtonItem64.Name = "BarButtonItem64"
        '
        'BarButtonItem65
        '
        Me.BarButtonItem65.Caption = "BarButtonItem65"
        Me.BarButtonItem65.Id = 71
        Me.BarButtonItem65.Name = "BarButtonItem65"
        '
        'BarButtonItem66
        '
        Me.BarButtonItem66.Caption = "BarButtonItem66"
        Me.BarButtonItem66.Id = 72
        Me.BarButtonItem66.Name = "BarButtonItem66"
        '
        'BarButtonItem67
        '
        Me.BarButtonItem67.Caption = "BarButtonItem67"
        Me.BarButtonItem67.Id = 73
        Me.BarButtonItem67.Name = "BarButtonItem67"
        '
        'BarButtonItem68
        '
        Me.BarButtonItem68.Caption = "Cadastro de Usuários"
        Me.BarButtonItem68.Id = 74
        Me.BarButtonItem68.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem68.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem68.Name = "BarButtonItem68"
        Me.BarButtonItem68.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem69
        '
        Me.BarButtonItem69.Caption = "Log de Comunicação"
        Me.BarButtonItem69.Id = 75
        Me.BarButtonItem69.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem69.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem69.Name = "BarButtonItem69"
        Me.BarButtonItem69.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem4
        '
        Me.BarSubItem4.Caption = "Outras Opções"
        Me.BarSubItem4.Id = 76
        Me.BarSubItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem70), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem71), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem72), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem73)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.BarSubItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem70
        '
        Me.BarButtonItem70.Caption = "Analisar TXT"
        Me.BarButtonItem70.Id = 77
        Me.BarButtonItem70.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem70.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem70.Name = "BarButtonItem70"
        '
        'BarButtonItem71
        '
        Me.BarButtonItem71.Caption = "Limpeza de Pedidos"
        Me.BarButtonItem71.Id = 78
        Me.BarButtonItem71.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem71.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem71.Name = "BarButtonItem71"
        '
        'BarButtonItem72
        '
        Me.BarButtonItem72.Caption = "Numeração de Pedidos"
        Me.BarButtonItem72.Id = 79
        Me.BarButtonItem72.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem72.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem72.Name = "BarButtonItem72"
        '
        'BarButtonItem73
        '
        Me.BarButtonItem73.Caption = "Atualizar Preços"
        Me.BarButtonItem73.Id = 80
        Me.BarButtonItem73.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem73.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem73.Name = "BarButtonItem73"
        '
        'BarSubItem5
        '
        Me.BarSubItem5.Caption = "Suporte"
        Me.BarSubItem5.Id = 81
        Me.BarSubItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem5.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem74), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem75), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem76), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem77), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem78)})
        Me.BarSubItem5.Name = "BarSubItem5"
        Me.BarSubItem5.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem74
        '
        Me.BarButtonItem74.Caption = "Configurar Conexão"
        Me.BarButtonItem74.Id = 82
        Me.BarButtonItem74.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem74.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem74.Name = "BarButtonItem74"
        '
        'BarButtonItem75
        '
        Me.BarButtonItem75.Caption = "Carga Total On-Line"
        Me.BarButtonItem75.Id = 83
        Me.BarButtonItem75.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem75.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem75.Name = "BarButtonItem75"
        '
        'BarButtonItem76
        '
        Me.BarButtonItem76.Caption = "Pausa Comunicação"
        Me.BarButtonItem76.Id = 84
        Me.BarButtonItem76.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem76.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem76.Name = "BarButtonItem76"
        '
        'BarButtonItem77
        '
        Me.BarButtonItem77.Caption = "Backup do Banco"
        Me.BarButtonItem77.Id = 85
        Me.BarButtonItem77.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem77.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem77.Name = "BarButtonItem77"
        '
        'BarButtonItem78
        '
        Me.BarButtonItem78.Caption = "Suporte Velmerex"
        Me.BarButtonItem78.Id = 86
        Me.BarButtonItem78.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem78.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem78.Name = "BarButtonItem78"
        '
        'BarButtonItem79
        '
        Me.BarButtonItem79.Caption = "BarButtonItem79"
        Me.BarButtonItem79.Id = 87
        Me.BarButtonItem79.Name = "BarButtonItem79"
        '
        'BarSubItem6
        '
        Me.BarSubItem6.Caption = "Vale & Presente"
        Me.BarSubItem6.Id = 88
        Me.BarSubItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem6.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem80), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem81), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem82)})
        Me.BarSubItem6.Name = "BarSubItem6"
        '
        'BarButtonItem80
        '
        Me.BarButtonItem80.Caption = "Vender"
        Me.BarButtonItem80.Id = 89
        Me.BarButtonItem80.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem80.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem80.Name = "BarButtonItem80"
        '
        'BarButtonItem81
        '
        Me.BarButtonItem81.Caption = "Recarregar"
        Me.BarButtonItem81.Id = 90
        Me.BarButtonItem81.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem81.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem81.Name = "BarButtonItem81"
        '
        'BarButtonItem82
        '
        Me.BarButtonItem82.Caption = "Saldo e Impressão"
        Me.BarButtonItem82.Id = 91
        Me.BarButtonItem82.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem82.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem82.Name = "BarButtonItem82"
        '
        'BarSubItem7
        '
        Me.BarSubItem7.Caption = "Vale & Troca"
        Me.BarSubItem7.Id = 92
        Me.BarSubItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem7.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem83), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem84)})
        Me.BarSubItem7.Name = "BarSubItem7"
        Me.BarSubItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem83
        '
        Me.BarButtonItem83.Caption = "Emitir Vale Troca"
        Me.BarButtonItem83.Id = 93
        Me.BarButtonItem83.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem83.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem83.Name = "BarButtonItem83"
        '
        'BarButtonItem84
        '
        Me.BarButtonItem84.Caption = "Saldo e Impressão"
        Me.BarButtonItem84.Id = 94
        Me.BarButtonItem84.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem84.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem84.Name = "BarButtonItem84"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Crediário"
        Me.BarSubItem8.Id = 95
        Me.BarSubItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem85), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem86), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem87)})
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'BarButtonItem85
        '
        Me.BarButtonItem85.Caption = "Receber Parcela"
        Me.BarButtonItem85.Id = 96
        Me.BarButtonItem85.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem85.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem85.Name = "BarButtonItem85"
        '
        'BarButtonItem86
        '
        Me.BarButtonItem86.Caption = "Efetivar Acordo"
        Me.BarButtonItem86.Id = 97
        Me.BarButtonItem86.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem86.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem86.Name = "BarButtonItem86"
        '
        'BarButtonItem87
        '
        Me.BarButtonItem87.Caption = "Clientes e Contratos"
        Me.BarButtonItem87.Id = 98
        Me.BarButtonItem87.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem87.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem87.Name = "BarButtonItem87"
        '
        'BarButtonItem88
        '
        Me.BarButtonItem88.Caption = "Fechar"
        Me.BarButtonItem88.Id = 99
        Me.BarButtonItem88.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem88.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem88.Name = "BarButtonItem88"
        Me.BarButtonItem88.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem89
        '
        Me.BarButtonItem89.Caption = "BarButtonItem89"
        Me.BarButtonItem89.Id = 100
        Me.BarButtonItem89.Name = "BarButtonItem89"
        Me.BarButtonItem89.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "Receber Mercadoria"
        Me.BarSubItem9.Id = 101
        Me.BarSubItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem9.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem90), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem91)})
        Me.BarSubItem9.Name = "BarSubItem9"
        Me.BarSubItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem90
        '
        Me.BarButtonItem90.Caption = "Com Pedido de Compra"
        Me.BarButtonItem90.Id = 102
        Me.BarButtonItem90.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem90.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem90.Name = "BarButtonItem90"
        '
        'BarButtonItem91
        '
        Me.BarButtonItem91.Caption = "Sem Pedido de Compra"
        Me.BarButtonItem91.Id = 103
        Me.BarButtonItem91.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem91.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem91.Name = "BarButtonItem91"
        '
        'BarSubItem11
        '
        Me.BarSubItem11.Caption = "Sacola do Cliente"
        Me.BarSubItem11.Id = 107
        Me.BarSubItem11.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem11.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem11.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem94), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem95)})
        Me.BarSubItem11.Name = "BarSubItem11"
        Me.BarSubItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem94
        '
        Me.BarButtonItem94.Caption = "Enviar para o Cliente"
        Me.BarButtonItem94.Id = 108
        Me.BarButtonItem94.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem94.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem94.Name = "BarButtonItem94"
        '
        'BarButtonItem95
        '
        Me.BarButtonItem95.Caption = "Retorno e Operações"
        Me.BarButtonItem95.Id = 109
        Me.BarButtonItem95.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem95.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem95.Name = "BarButtonItem95"
        '
        'BarButtonItem96
        '
        Me.BarButtonItem96.Caption = "Trocar de Usuário"
        Me.BarButtonItem96.Id = 110
        Me.BarButtonItem96.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem96.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem96.Name = "BarButtonItem96"
        '
        'BarButtonItem97
        '
        Me.BarButtonItem97.Caption = "Trocar Senha"
        Me.BarButtonItem97.Id = 111
        Me.BarButtonItem97.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem97.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem97.Name = "BarButtonItem97"
        Me.BarButtonItem97.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'ribRPE
        '
        Me.ribRPE.Caption = "Cartão"
        Me.ribRPE.Id = 112
        Me.ribRPE.ImageOptions.SvgImage = CType(resources.GetObject("ribRPE.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ribRPE.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.cmdRPE_Fatura), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdRPE_Simular), New DevExpress.XtraBars.LinkPersistInfo(Me.cmdRPE_PagarFatura)})
        Me.ribRPE.Name = "ribRPE"
        Me.ribRPE.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        Me.ribRPE.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'cmdRPE_Fatura
        '
        Me.cmdRPE_Fatura.Caption = "Fatura e Limite"
        Me.cmdRPE_Fatura.Id = 113
        Me.cmdRPE_Fatura.Name = "cmdRPE_Fatura"
        '
        'cmdRPE_Simular
        '
        Me.cmdRPE_Simular.Caption = "Simular Parcelamento"
        Me.cmdRPE_Simular.Id = 114
        Me.cmdRPE_Simular.Name = "cmdRPE_Simular"
        '
        'cmdRPE_PagarFatura
        '
        Me.cmdRPE_PagarFatura.Caption = "Pagamento da Fatura"
        Me.cmdRPE_PagarFatura.Id = 115
        Me.cmdRPE_PagarFatura.Name = "cmdRPE_PagarFatura"
        '
        'BarButtonItem98
        '
        Me.BarButtonItem98.Caption = "Lista de Referências/Modelos"
        Me.BarButtonItem98.Id = 116
        Me.BarButtonItem98.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem98.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem98.Name = "BarButtonItem98"
        '
        'Caixa
        '
        Me.Caixa.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup1, Me.RibbonPageGroup11, Me.RibbonPageGroup7, Me.RibbonPageGroup8, Me.RibbonPageGroup9, Me.RibbonPageGroup10, Me.RibbonPageGroup14})
        Me.Caixa.Name = "Caixa"
        Me.Caixa.Text = "Caixa"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem28)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Outras Opções"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarSubItem7)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarSubItem6)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarSubItem11)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Para o Cliente"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarSubItem8)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.ribRPE)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Crédito"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "Impressão"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Funcionário"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem25)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Ferramentas"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup6, Me.RibbonPageGroup13, Me.RibbonPageGroup15})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Gerencial"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem40)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem41)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem42)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem43)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem44)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Mercadorias e Estoque"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarSubItem2)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Impressão"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarSubItem3)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Gerencial"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem60)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem61)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem62)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Outras Opções"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "PDV"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem37)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem38)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem39)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup5, Me.RibbonPageGroup16, Me.RibbonPageGroup17, Me.RibbonPageGroup18, Me.RibbonPageGroup19})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Manutenção"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem63)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem68)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem97)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem69)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarSubItem4)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarSubItem5)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        '
        'RepositoryItemRibbonSearchEdit1
        '
        Me.RepositoryItemRibbonSearchEdit1.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit1.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions1.SvgImage = CType(resources.GetObject("EditorButtonImageOptions1.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemRibbonSearchEdit1.Name = "RepositoryItemRibbonSearchEdit1"
        Me.RepositoryItemRibbonSearchEdit1.NullText = "Search"
        '
        'RepositoryItemRibbonSearchEdit2
        '
        Me.RepositoryItemRibbonSearchEdit2.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit2.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions3.SvgImage = CType(resources.GetObject("EditorButtonImageOptions3.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemRibbonSearchEdit2.Name = "RepositoryItemRibbonSearchEdit2"
        Me.RepositoryItemRibbonSearchEdit2.NullText = "Search"
        '
        'RepositoryItemRibbonSearchEdit3
        '
        Me.RepositoryItemRibbonSearchEdit3.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit3.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions5.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions5.SvgImage = CType(resources.GetObject("EditorButtonImageOptions5.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemRibbonSearchEdit3.Name = "RepositoryItemRibbonSearchEdit3"
        Me.RepositoryItemRibbonSearchEdit3.NullText = "Search"
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.ContentImage = My.Resources.Resources.iStock_896359564
        Me.PanelControl1.Controls.Add(Me.fraNFCe)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.fraAvisosComunicacao)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.pctLogo710x355)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 173)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1098, 622)
        Me.PanelControl1.TabIndex = 3
        '
        'fraNFCe
        '
        Me.fraNFCe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraNFCe.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNFCe.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraNFCe.AppearanceCaption.Options.UseFont = True
        Me.fraNFCe.AppearanceCaption.Options.UseForeColor = True
        Me.fraNFCe.Controls.Add(Me.GroupControl1)
        Me.fraNFCe.Controls.Add(Me.fraNFCeCorrigir)
        Me.fraNFCe.Controls.Add(Me.GroupControl3)
        Me.fraNFCe.Controls.Add(Me.fraNFCeOffLine)
        Me.fraNFCe.Controls.Add(Me.GroupControl2)
        Me.fraNFCe.Location = New System.Drawing.Point(876, 6)
        Me.fraNFCe.Name = "fraNFCe"
        Me.fraNFCe.Size = New System.Drawing.Size(210, 548)
        Me.fraNFCe.TabIndex = 75
        Me.fraNFCe.Text = "Fluxo NFC-e"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.fraAvisoCertificado)
        Me.GroupControl1.Controls.Add(Me.fraAvisoErroOffline)
        Me.GroupControl1.Controls.Add(Me.fraAvisoOffLine)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 281)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(200, 262)
        Me.GroupControl1.TabIndex = 76
        Me.GroupControl1.Text = "Avisos"
        '
        'fraAvisoCertificado
        '
        Me.fraAvisoCertificado.Controls.Add(Me.lblAvisoCertificado)
        Me.fraAvisoCertificado.Controls.Add(Me.LabelControl6)
        Me.fraAvisoCertificado.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAvisoCertificado.Location = New System.Drawing.Point(2, 202)
        Me.fraAvisoCertificado.Name = "fraAvisoCertificado"
        Me.fraAvisoCertificado.Size = New System.Drawing.Size(196, 58)
        Me.fraAvisoCertificado.TabIndex = 6
        Me.fraAvisoCertificado.Visible = False
        '
        'lblAvisoCertificado
        '
        Me.lblAvisoCertificado.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoCertificado.Appearance.Options.UseFont = True
        Me.lblAvisoCertificado.Appearance.Options.UseTextOptions = True
        Me.lblAvisoCertificado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAvisoCertificado.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblAvisoCertificado.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblAvisoCertificado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAvisoCertificado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAvisoCertificado.Location = New System.Drawing.Point(2, 27)
        Me.lblAvisoCertificado.Name = "lblAvisoCertificado"
        Me.lblAvisoCertificado.Size = New System.Drawing.Size(192, 29)
        Me.lblAvisoCertificado.TabIndex = 5
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(192, 25)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "Certificado Digital"
        '
        'fraAvisoErroOffline
        '
        Me.fraAvisoErroOffline.Controls.Add(Me.LabelControl3)
        Me.fraAvisoErroOffline.Controls.Add(Me.LabelControl4)
        Me.fraAvisoErroOffline.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAvisoErroOffline.Location = New System.Drawing.Point(2, 112)
        Me.fraAvisoErroOffline.Name = "fraAvisoErroOffline"
        Me.fraAvisoErroOffline.Size = New System.Drawing.Size(196, 90)
        Me.fraAvisoErroOffline.TabIndex = 5
        Me.fraAvisoErroOffline.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.Location = New System.Drawing.Point(2, 34)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(192, 54)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Notas com Erro de Transmissão. Entre em contato com o Suporte LordaNor"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(192, 32)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Atenção!"
        '
        'fraAvisoOffLine
        '
        Me.fraAvisoOffLine.Controls.Add(Me.LabelControl2)
        Me.fraAvisoOffLine.Controls.Add(Me.lblAvisoOffline)
        Me.fraAvisoOffLine.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraAvisoOffLine.Location = New System.Drawing.Point(2, 22)
        Me.fraAvisoOffLine.Name = "fraAvisoOffLine"
        Me.fraAvisoOffLine.Size = New System.Drawing.Size(196, 90)
        Me.fraAvisoOffLine.TabIndex = 4
        Me.fraAvisoOffLine.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(2, 34)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(192, 54)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Existem NFC-e emitidas em processo Off-Line que devem ser transmitidas."
        '
        'lblAvisoOffline
        '
        Me.lblAvisoOffline.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvisoOffline.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAvisoOffline.Appearance.Options.UseFont = True
        Me.lblAvisoOffline.Appearance.Options.UseForeColor = True
        Me.lblAvisoOffline.Appearance.Options.UseTextOptions = True
        Me.lblAvisoOffline.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAvisoOffline.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAvisoOffline.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblAvisoOffline.Location = New System.Drawing.Point(2, 2)
        Me.lblAvisoOffline.Name = "lblAvisoOffline"
        Me.lblAvisoOffline.Size = New System.Drawing.Size(192, 32)
        Me.lblAvisoOffline.TabIndex = 4
        Me.lblAvisoOffline.Text = "Atenção!"
        '
        'fraNFCeCorrigir
        '
        Me.fraNFCeCorrigir.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNFCeCorrigir.AppearanceCaption.Options.UseFont = True
        Me.fraNFCeCorrigir.Controls.Add(Me.lblOfflineerro)
        Me.fraNFCeCorrigir.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Verificar", True, ButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraNFCeCorrigir.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraNFCeCorrigir.Location = New System.Drawing.Point(5, 226)
        Me.fraNFCeCorrigir.Name = "fraNFCeCorrigir"
        Me.fraNFCeCorrigir.Size = New System.Drawing.Size(200, 51)
        Me.fraNFCeCorrigir.TabIndex = 3
        Me.fraNFCeCorrigir.Text = "Para Correção"
        '
        'lblOfflineerro
        '
        Me.lblOfflineerro.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfflineerro.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblOfflineerro.Appearance.Options.UseFont = True
        Me.lblOfflineerro.Appearance.Options.UseForeColor = True
        Me.lblOfflineerro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOfflineerro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOfflineerro.Location = New System.Drawing.Point(2, 22)
        Me.lblOfflineerro.Name = "lblOfflineerro"
        Me.lblOfflineerro.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblOfflineerro.Size = New System.Drawing.Size(196, 27)
        Me.lblOfflineerro.TabIndex = 0
        Me.lblOfflineerro.Text = "0"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.lblLimbo)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 171)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(200, 51)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "Em Analise"
        '
        'lblLimbo
        '
        Me.lblLimbo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLimbo.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblLimbo.Appearance.Options.UseFont = True
        Me.lblLimbo.Appearance.Options.UseForeColor = True
        Me.lblLimbo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblLimbo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLimbo.Location = New System.Drawing.Point(2, 22)
        Me.lblLimbo.Name = "lblLimbo"
        Me.lblLimbo.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblLimbo.Size = New System.Drawing.Size(196, 27)
        Me.lblLimbo.TabIndex = 0
        Me.lblLimbo.Text = "0"
        '
        'fraNFCeOffLine
        '
        Me.fraNFCeOffLine.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraNFCeOffLine.AppearanceCaption.Options.UseFont = True
        Me.fraNFCeOffLine.Controls.Add(Me.lblOfflinedata)
        Me.fraNFCeOffLine.Controls.Add(Me.lblOffline)
        Me.fraNFCeOffLine.CustomHeaderButtons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraEditors.ButtonsPanelControl.GroupBoxButton("Enviar", True, ButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, Nothing, -1)})
        Me.fraNFCeOffLine.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraNFCeOffLine.Location = New System.Drawing.Point(5, 97)
        Me.fraNFCeOffLine.Name = "fraNFCeOffLine"
        Me.fraNFCeOffLine.Size = New System.Drawing.Size(200, 70)
        Me.fraNFCeOffLine.TabIndex = 1
        Me.fraNFCeOffLine.Text = "Emitidas Off-Line"
        '
        'lblOfflinedata
        '
        Me.lblOfflinedata.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblOfflinedata.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfflinedata.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblOfflinedata.Appearance.Options.UseBackColor = True
        Me.lblOfflinedata.Appearance.Options.UseFont = True
        Me.lblOfflinedata.Appearance.Options.UseForeColor = True
        Me.lblOfflinedata.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOfflinedata.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOfflinedata.Location = New System.Drawing.Point(2, 45)
        Me.lblOfflinedata.Name = "lblOfflinedata"
        Me.lblOfflinedata.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblOfflinedata.Size = New System.Drawing.Size(196, 20)
        Me.lblOfflinedata.TabIndex = 1
        '
        'lblOffline
        '
        Me.lblOffline.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffline.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblOffline.Appearance.Options.UseFont = True
        Me.lblOffline.Appearance.Options.UseForeColor = True
        Me.lblOffline.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOffline.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOffline.Location = New System.Drawing.Point(2, 22)
        Me.lblOffline.Name = "lblOffline"
        Me.lblOffline.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblOffline.Size = New System.Drawing.Size(196, 23)
        Me.lblOffline.TabIndex = 0
        Me.lblOffline.Text = "0"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.lblInicioOffLine)
        Me.GroupControl2.Controls.Add(Me.lblStatusNFCe)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 25)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(200, 68)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Status"
        '
        'lblInicioOffLine
        '
        Me.lblInicioOffLine.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInicioOffLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblInicioOffLine.Appearance.Options.UseFont = True
        Me.lblInicioOffLine.Appearance.Options.UseForeColor = True
        Me.lblInicioOffLine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInicioOffLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInicioOffLine.Location = New System.Drawing.Point(2, 46)
        Me.lblInicioOffLine.Name = "lblInicioOffLine"
        Me.lblInicioOffLine.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblInicioOffLine.Size = New System.Drawing.Size(196, 20)
        Me.lblInicioOffLine.TabIndex = 1
        Me.lblInicioOffLine.Text = "Em operação"
        '
        'lblStatusNFCe
        '
        Me.lblStatusNFCe.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusNFCe.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblStatusNFCe.Appearance.Options.UseFont = True
        Me.lblStatusNFCe.Appearance.Options.UseForeColor = True
        Me.lblStatusNFCe.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblStatusNFCe.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblStatusNFCe.Location = New System.Drawing.Point(2, 22)
        Me.lblStatusNFCe.Name = "lblStatusNFCe"
        Me.lblStatusNFCe.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lblStatusNFCe.Size = New System.Drawing.Size(196, 23)
        Me.lblStatusNFCe.TabIndex = 0
        Me.lblStatusNFCe.Text = "On-Line"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.barraComunicacao)
        Me.PanelControl2.Controls.Add(Me.cmdComunicacao)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 466)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(210, 88)
        Me.PanelControl2.TabIndex = 74
        '
        'barraComunicacao
        '
        Me.barraComunicacao.Dock = System.Windows.Forms.DockStyle.Top
        Me.barraComunicacao.Location = New System.Drawing.Point(2, 58)
        Me.barraComunicacao.MenuManager = Me.RibbonControl1
        Me.barraComunicacao.Name = "barraComunicacao"
        Me.barraComunicacao.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barraComunicacao.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.barraComunicacao.Properties.PercentView = False
        Me.barraComunicacao.Properties.ShowTitle = True
        Me.barraComunicacao.Size = New System.Drawing.Size(206, 27)
        Me.barraComunicacao.TabIndex = 5
        '
        'cmdComunicacao
        '
        Me.cmdComunicacao.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdComunicacao.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdComunicacao.ForeColor = System.Drawing.Color.Black
        Me.cmdComunicacao.Location = New System.Drawing.Point(2, 2)
        Me.cmdComunicacao.Name = "cmdComunicacao"
        Me.cmdComunicacao.Size = New System.Drawing.Size(206, 56)
        Me.cmdComunicacao.TabIndex = 4
        Me.cmdComunicacao.Text = "Comunicar"
        Me.cmdComunicacao.UseVisualStyleBackColor = True
        '
        'fraAvisosComunicacao
        '
        Me.fraAvisosComunicacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraAvisosComunicacao.Appearance.BackColor = System.Drawing.Color.White
        Me.fraAvisosComunicacao.Appearance.Options.UseBackColor = True
        Me.fraAvisosComunicacao.ContentImageAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.fraAvisosComunicacao.Controls.Add(Me.cmdNotasPendentesEmissao)
        Me.fraAvisosComunicacao.Controls.Add(Me.cmdAvisoPreco)
        Me.fraAvisosComunicacao.Controls.Add(Me.cmdVistarTrocas)
        Me.fraAvisosComunicacao.Controls.Add(Me.cmdAvisoPedidoAberto)
        Me.fraAvisosComunicacao.Controls.Add(Me.cmdAvisoTransferencia)
        Me.fraAvisosComunicacao.Location = New System.Drawing.Point(12, 6)
        Me.fraAvisosComunicacao.Name = "fraAvisosComunicacao"
        Me.fraAvisosComunicacao.Size = New System.Drawing.Size(210, 456)
        Me.fraAvisosComunicacao.TabIndex = 73
        '
        'cmdNotasPendentesEmissao
        '
        Me.cmdNotasPendentesEmissao.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdNotasPendentesEmissao.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNotasPendentesEmissao.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdNotasPendentesEmissao.Location = New System.Drawing.Point(2, 226)
        Me.cmdNotasPendentesEmissao.Name = "cmdNotasPendentesEmissao"
        Me.cmdNotasPendentesEmissao.Size = New System.Drawing.Size(206, 56)
        Me.cmdNotasPendentesEmissao.TabIndex = 4
        Me.cmdNotasPendentesEmissao.Text = "NF-e Pendente de Emissão"
        Me.cmdNotasPendentesEmissao.UseVisualStyleBackColor = True
        '
        'cmdAvisoPreco
        '
        Me.cmdAvisoPreco.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdAvisoPreco.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvisoPreco.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdAvisoPreco.Location = New System.Drawing.Point(2, 170)
        Me.cmdAvisoPreco.Name = "cmdAvisoPreco"
        Me.cmdAvisoPreco.Size = New System.Drawing.Size(206, 56)
        Me.cmdAvisoPreco.TabIndex = 3
        Me.cmdAvisoPreco.Text = "Alterações de Preço"
        Me.cmdAvisoPreco.UseVisualStyleBackColor = True
        '
        'cmdVistarTrocas
        '
        Me.cmdVistarTrocas.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdVistarTrocas.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVistarTrocas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdVistarTrocas.Location = New System.Drawing.Point(2, 114)
        Me.cmdVistarTrocas.Name = "cmdVistarTrocas"
        Me.cmdVistarTrocas.Size = New System.Drawing.Size(206, 56)
        Me.cmdVistarTrocas.TabIndex = 2
        Me.cmdVistarTrocas.Text = "Vistar Trocas"
        Me.cmdVistarTrocas.UseVisualStyleBackColor = True
        '
        'cmdAvisoPedidoAberto
        '
        Me.cmdAvisoPedidoAberto.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdAvisoPedidoAberto.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvisoPedidoAberto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdAvisoPedidoAberto.Location = New System.Drawing.Point(2, 58)
        Me.cmdAvisoPedidoAberto.Name = "cmdAvisoPedidoAberto"
        Me.cmdAvisoPedidoAberto.Size = New System.Drawing.Size(206, 56)
        Me.cmdAvisoPedidoAberto.TabIndex = 1
        Me.cmdAvisoPedidoAberto.Text = "Pedidos em Aberto"
        Me.cmdAvisoPedidoAberto.UseVisualStyleBackColor = True
        '
        'cmdAvisoTransferencia
        '
        Me.cmdAvisoTransferencia.Dock = System.Windows.Forms.DockStyle.Top
        Me.cmdAvisoTransferencia.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAvisoTransferencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdAvisoTransferencia.Location = New System.Drawing.Point(2, 2)
        Me.cmdAvisoTransferencia.Name = "cmdAvisoTransferencia"
        Me.cmdAvisoTransferencia.Size = New System.Drawing.Size(206, 56)
        Me.cmdAvisoTransferencia.TabIndex = 0
        Me.cmdAvisoTransferencia.Text = "Transferências Pendentes"
        Me.cmdAvisoTransferencia.UseVisualStyleBackColor = True
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 560)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1098, 1)
        Me.PanelControl4.TabIndex = 71
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.PanelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(0, 561)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1098, 61)
        Me.PanelControl3.TabIndex = 63
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.lblVersao)
        Me.PanelControl5.Controls.Add(Me.lblUsuario)
        Me.PanelControl5.Controls.Add(Me.lblEstacao)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(307, 61)
        Me.PanelControl5.TabIndex = 3
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblUsuario.Appearance.LinkColor = System.Drawing.Color.Black
        Me.lblUsuario.Appearance.Options.UseFont = True
        Me.lblUsuario.Appearance.Options.UseForeColor = True
        Me.lblUsuario.Appearance.Options.UseLinkColor = True
        Me.lblUsuario.Appearance.Options.UseTextOptions = True
        Me.lblUsuario.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUsuario.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUsuario.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUsuario.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblUsuario.Location = New System.Drawing.Point(0, 23)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(307, 13)
        Me.lblUsuario.TabIndex = 4
        Me.lblUsuario.Text = "USUÁRIO"
        '
        'RepositoryItemRibbonSearchEdit4
        '
        Me.RepositoryItemRibbonSearchEdit4.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit4.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions7.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions7.SvgImage = CType(resources.GetObject("EditorButtonImageOptions7.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemRibbonSearchEdit4.Name = "RepositoryItemRibbonSearchEdit4"
        Me.RepositoryItemRibbonSearchEdit4.NullText = "Search"
        '
        'RepositoryItemRibbonSearchEdit5
        '
        Me.RepositoryItemRibbonSearchEdit5.AllowFocused = False
        Me.RepositoryItemRibbonSearchEdit5.AutoHeight = False
        Me.RepositoryItemRibbonSearchEdit5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        EditorButtonImageOptions9.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        EditorButtonImageOptions9.SvgImage = CType(resources.GetObject("EditorButtonImageOptions9.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.RepositoryItemRibbonSearchEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, True, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown, "", -1, True, False, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemRibbonSearchEdit5.Name = "RepositoryItemRibbonSearchEdit5"
        Me.RepositoryItemRibbonSearchEdit5.NullText = "Search"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "SAT"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'TimerNFCeRetornaOnLine
        '
        Me.TimerNFCeRetornaOnLine.Interval = 150000
        '
        'TimerNFCeTransmiteContingencia
        '
        Me.TimerNFCeTransmiteContingencia.Interval = 200000
        '
        'frmIncial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1098, 795)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.ShowIcon = False
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(745, 600)
        Me.Name = "frmIncial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "LordaNor - Administração de Loja"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pctLogo710x355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsLocalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLocal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRibbonSearchEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRibbonSearchEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRibbonSearchEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraNFCe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNFCe.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.fraAvisoCertificado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAvisoCertificado.ResumeLayout(False)
        CType(Me.fraAvisoErroOffline, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAvisoErroOffline.ResumeLayout(False)
        CType(Me.fraAvisoOffLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAvisoOffLine.ResumeLayout(False)
        CType(Me.fraNFCeCorrigir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNFCeCorrigir.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.fraNFCeOffLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraNFCeOffLine.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.barraComunicacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraAvisosComunicacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraAvisosComunicacao.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.RepositoryItemRibbonSearchEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRibbonSearchEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
