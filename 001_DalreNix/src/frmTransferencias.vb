' Declares the controls and data fields of frmTransferencias, a DevExpress ribbon form. Ribbon
' pages and groups hold bar buttons, editor items and submenus, and a binding source sits beside a
' typed dataset and three DataTable fields. Each control is declared WithEvents, so any handler in
' the class can attach to it with a Handles clause.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DalreNix.InfraModel

Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These bar items are Friend, so other code in the assembly can reach them directly. Renaming
    ''' one breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem37 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarEditItem shows an in-place editor whose kind comes from its repository item, such as
    ''' the radio group or lookup declared below.
    ''' </summary>
    Friend WithEvents BarEditItem13 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem14 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Ribbon bar items become visible only when they are linked into a RibbonPageGroup on a page
    ''' of a RibbonControl.
    ''' </summary>
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonControl3 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents BarEditItem15 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem16 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem42 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem43 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem44 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem46 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem47 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem48 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToggleSwitchItem3 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents BarEditItem17 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem18 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem54 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem55 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem56 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem57 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem19 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem58 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem59 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem20 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarButtonItem61 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem21 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarEditItem22 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A repository item acts as a template that several BarEditItem editors can share, so changing
    ''' its settings affects every item that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemRadioGroup1 As DevExpress.XtraEditors.Repository.RepositoryItemRadioGroup
    ''' <summary>
    ''' Controls bound to this BindingSource follow its current position, and changing its
    ''' DataSource or DataMember rebinds them all at once.
    ''' </summary>
    Friend WithEvents LojaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsApoio As DalreNix.dsApoio
    Friend WithEvents RepositoryItemLookUpEdit10 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' &amp;H200 is the Win32 CS_NOCLOSE class style. OR-ing it into a form's
    ''' CreateParams.ClassStyle disables the title-bar close button.
    ''' </summary>
    Private Const CP_NOCLOSE_BUTTON As Integer = &H200
    ''' <summary>
    ''' At class level, Dim makes tb1 and tb3 Private fields, and both are Nothing until they are
    ''' assigned.
    ''' </summary>
    Dim tb1, tb3 As DataTable
    ''' <summary>
    ''' Unlike tb1 and tb3, tb2 is Public, so code outside the form can read or replace it.
    ''' </summary>
    Public tb2 As DataTable

End Class
End Namespace
