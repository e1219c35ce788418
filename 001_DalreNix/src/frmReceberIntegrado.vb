' Designer-side half of a DevExpress XtraForm partial class: it declares the form's controls,
' grids, binding sources and typed datasets as event-aware fields, keeps a few per-instance
' working values, builds the control tree through InitializeComponent in the constructor, and
' releases the component container when the form is disposed.
Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReceberIntegrado
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Both conditions are needed: disposing is True only on an explicit Dispose call and not
        ' during finalization, and components stays Nothing until something assigns it, so the
        ' call is skipped instead of throwing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs after the container is released, so the base XtraForm still tears down its own
        ' window handle and child controls whichever branch was taken above.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls with Handles clauses, and
    ''' assigning a new object to a field moves those handlers to the new instance; every field here
    ''' is Nothing until InitializeComponent fills it in.
    ''' </summary>
    Friend WithEvents fraNumeroNF As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CalcEdit1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents fraNCM As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ModelosncmBindingSource As BindingSource
    ''' <summary>
    ''' The Global prefix starts name lookup at the root namespace, so this refers to
    ''' DalreNix.dsRecebimento at top level rather than to a nested DalreNix inside the current
    ''' namespace.
    ''' </summary>
    Friend WithEvents DsRecebimento As Global.DalreNix.dsRecebimento
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents lblDataRecebimento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraCNPJ As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tilPrincipal As DevExpress.XtraEditors.TileControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFornecedor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPedido As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraHoje As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNota As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fraChaveAcesso As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtChaveAcesso As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbFornecedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CnpjfornecedorBindingSource As BindingSource
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSerie As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdValidarChave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraCamposPagar As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAvancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fra3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fra2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents fra1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDivergente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraTudo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fraDuplicatas As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltitulo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldtvencimento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colvloriginal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ParcelamentoBindingSource As BindingSource
    Friend WithEvents DsPagar As Global.DalreNix.dsPagar
    Friend WithEvents lblDuplicataLancada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit

    Const CP_NOCLOSE_BUTTON As Integer = &H200

    ''' <summary>
    ''' Dim at class level makes these Private instance fields; Boolean ones start False and numeric
    ''' ones start 0, and each keeps its value for as long as this form instance lives.
    ''' </summary>
    Dim wl_solicitarcnpj As Boolean
    Dim wn_vicmsnota As Single

    ''' <summary>
    ''' Field initializers run before the constructor body, so this DataSet already exists and is
    ''' empty when InitializeComponent executes.
    ''' </summary>
    Dim dsTabelas As New DataSet
    Dim wl_duplicatasconferidas As Boolean
    Dim wn_qtdforma As Integer
    Dim wl_temforma As Boolean
    Dim wn_cpnotajalancada As Integer
    ''' <summary>
    ''' The explicit = 0 matches the default a Single field already gets, so behavior is the same
    ''' without it.
    ''' </summary>
    Dim wn_valordescontonota As Single = 0

    ''' <summary>
    ''' InitializeComponent has to run before any control field is read, since until then every
    ''' WithEvents field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
