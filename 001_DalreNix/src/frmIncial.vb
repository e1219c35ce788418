' Declares the designer-side fields of the startup form, a DevExpress XtraForm built around a
' ribbon of pages and groups. The groups hold numbered bar buttons, drop-down sub-items, button
' groups and ribbon search editors. The form also has a tabbed MDI manager, panels, labels and a
' logo picture box. Every control field is Friend WithEvents, so handlers declared with Handles on
' these names attach to whatever control the field currently holds. The form receives data through
' the typed dsLocal dataset with its BindingSource and through the public dsInicial DataSet, and
' it also declares a timer, a splash screen manager and a close-button style constant.
Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIncial
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls. WithEvents means that
    ''' assigning a new control to one of these fields moves its Handles-bound handlers from the old
    ''' control to the new one, so replacing a control at run time keeps its event wiring.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEstacao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pctLogo710x355 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVersao As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A BindingSource exposes the rows of whatever DataSource it is given and keeps one Current
    ''' position. Every control bound through it moves together when that position changes, and a
    ''' control bound to the DataSet directly does not.
    ''' </summary>
    Friend WithEvents dsLocalBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This field's name differs from its type only in letter case, and Visual Basic ignores case.
    ''' Inside this class an unqualified dsLocal therefore resolves to the field, not the type,
    ''' which is why the type is written with the DalreNix namespace prefix.
    ''' </summary>
    Friend WithEvents DsLocal As DalreNix.dsLocal
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Tick
    ''' handlers can touch controls directly, but Tick does not fire while that thread is busy or
    ''' while Enabled is False.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Ribbon pages contain page groups, and the bar items are shown inside those groups through
    ''' links. Because items and their placement are kept apart, a single BarButtonItem can be
    ''' placed in more than one group and still raise one ItemClick event.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents Caixa As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' There are five search-edit repository items, numbered 1 to 5, from DevExpress's Internal
    ''' namespace. A repository item holds editor settings that bar editors share by reference, so
    ''' changing one changes every editor linked to it.
    ''' </summary>
    Friend WithEvents RepositoryItemRibbonSearchEdit1 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    Friend WithEvents RepositoryItemRibbonSearchEdit2 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    Friend WithEvents RepositoryItemRibbonSearchEdit3 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    ''' <summary>
    ''' A BarButtonGroup shows its buttons side by side as one unit inside a ribbon group, instead
    ''' of as separate large or small buttons.
    ''' </summary>
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' This manager shows MDI child forms as tabs only while its MdiParent is an MDI container
    ''' form. A child form opened without this form as its MdiParent appears as a separate window
    ''' instead of a tab.
    ''' </summary>
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemRibbonSearchEdit4 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RepositoryItemRibbonSearchEdit5 As DevExpress.XtraBars.Ribbon.Internal.RepositoryItemRibbonSearchEdit
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A HyperlinkLabelControl can render part of its text as links and raises HyperlinkClick when
    ''' one is clicked, unlike the plain LabelControl fields above.
    ''' </summary>
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.HyperlinkLabelControl
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGroup2 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem opens a drop-down list of the item links added to it. Clicking the sub-item
    ''' itself only opens that list, so actions belong on the buttons inside it.
    ''' </summary>
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGroup3 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' SplashScreenManager shows splash and wait forms on a separate thread. The form's own code
    ''' keeps running while one is visible, and that splash must be closed explicitly before it goes
    ''' away.
    ''' </summary>
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager

#Region "Ativa/desativa botão de fechar"

    ''' <summary>
    ''' 512 is hexadecimal 200, the Win32 CS_NOCLOSE window class style bit. When this bit is OR-ed
    ''' into a form's class style, the system disables the window's close button and the Close item
    ''' of its system menu.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = 512

#End Region

    ''' <summary>
    ''' This field is Public, so code outside the form can read it or replace it. It starts as an
    ''' empty DataSet, so Tables can be read before the first load.
    ''' </summary>
    Public dsInicial As New DataSet

End Class
End Namespace
