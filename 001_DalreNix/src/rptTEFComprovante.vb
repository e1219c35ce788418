Namespace DalreNix
''' <summary>
''' Units are tenths of a millimetre, so the 800-wide page is 80 mm and the 750-wide table at x 25
''' leaves 2.5 mm on each side.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rptTEFComprovante
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check runs only on an explicit Dispose call, and InitializeComponent never assigns
        ' components, so it stays Nothing here unless other code fills it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the report's base cleanup happens even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        cellTexto = New DevExpress.XtraReports.UI.XRTableCell()
        CType(XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrTable1})
        Detail.Dpi = 254F
        Detail.HeightF = 272.5208F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' TopMargin
        ' 
        TopMargin.Dpi = 254F
        TopMargin.HeightF = 16F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.Dpi = 254F
        BottomMargin.HeightF = 100F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrTable1
        ' 
        XrTable1.Dpi = 254F
        XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(25.00001F, 0F)
        XrTable1.Name = "XrTable1"
        XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1})
        XrTable1.SizeF = New System.Drawing.SizeF(750F, 272.5208F)
        ' 
        ' XrTableRow1
        ' 
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {cellTexto})
        XrTableRow1.Dpi = 254F
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1R
        ' 
        ' cellTexto
        ' 
        cellTexto.Dpi = 254F
        cellTexto.Font = New DevExpress.Drawing.DXFont("Tahoma", 8.25F, DevExpress.Drawing.DXFontStyle.Regular, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CByte(0))})
        cellTexto.Multiline = True
        cellTexto.Name = "cellTexto"
        cellTexto.StylePriority.UseFont = False
        cellTexto.Text = "cellTexto"
        cellTexto.Weight = 1R
        ' 
        ' rptTEFComprovante
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin})
        Dpi = 254F
        Margins = New DevExpress.Drawing.DXMargins(0F, 0F, 16F, 100F)
        PageHeight = 2920
        PageWidth = 800
        PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
        ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        SnapGridSize = 25F
        Version = "16.1"
        CType(XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Detail is 272.5208 high, the same as XrTable1, so the table fills the band with no gap
    ''' below.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' With one row and one cell, each at Weight 1, cellTexto spans the table's full 750 width.
    ''' </summary>
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' Only cell in the table; Multiline keeps the receipt text's line breaks.
    ''' </summary>
    Friend WithEvents cellTexto As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
