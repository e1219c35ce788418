Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptDrametoVitrine2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        DsImpressao1 = New dsImpressao()
        CType(DsImpressao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' Detail
        ' 
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPanel1})
        Detail.Dpi = 254F
        Detail.HeightF = 330F
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254F)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrPanel1
        ' 
        XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrPanel1.CanGrow = False
        XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrLabel4, XrLabel1, XrLabel2})
        XrPanel1.Dpi = 254F
        XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0F, 0F)
        XrPanel1.Name = "XrPanel1"
        XrPanel1.SizeF = New System.Drawing.SizeF(640F, 330F)
        XrPanel1.StylePriority.UseBorders = False
        ' 
        ' XrLabel4
        ' 
        XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel4.CanGrow = False
        XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "etiquetas_outras.marca")})
        XrLabel4.Dpi = 254F
        XrLabel4.Font = New DevExpress.Drawing.DXFont("Arial", 14.25F, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(355.2567F, 0F)
        XrLabel4.Name = "XrLabel4"
        XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254F)
        XrLabel4.SizeF = New System.Drawing.SizeF(259.7433F, 60.61475F)
        XrLabel4.StylePriority.UseBorders = False
        XrLabel4.StylePriority.UseFont = False
        XrLabel4.StylePriority.UseTextAlignment = False
        XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrLabel4.WordWrap = False
        ' 
        ' XrLabel1
        ' 
        XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel1.CanGrow = False
        XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "etiquetas_outras.modelocurto")})
        XrLabel1.Dpi = 254F
        XrLabel1.Font = New DevExpress.Drawing.DXFont("Arial", 12F, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(355.2566F, 60.61475F)
        XrLabel1.Name = "XrLabel1"
        XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254F)
        XrLabel1.SizeF = New System.Drawing.SizeF(259.7434F, 50.42796F)
        XrLabel1.StylePriority.UseBorders = False
        XrLabel1.StylePriority.UseFont = False
        XrLabel1.StylePriority.UseTextAlignment = False
        XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        XrLabel1.WordWrap = False
        ' 
        ' XrLabel2
        ' 
        XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel2.CanGrow = False
        XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "etiquetas_outras.precoreais")})
        XrLabel2.Dpi = 254F
        XrLabel2.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 39.75F, DevExpress.Drawing.DXFontStyle.Bold, DevExpress.Drawing.DXGraphicsUnit.Point, New DevExpress.Drawing.DXFontAdditionalProperty() {New DevExpress.Drawing.DXFontAdditionalProperty("GdiCharSet", CType(0, Byte))})
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(24.99996F, 126.1631F)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254F)
        XrLabel2.SizeF = New System.Drawing.SizeF(590F, 178.8369F)
        XrLabel2.StylePriority.UseBorders = False
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        XrLabel2.WordWrap = False
        ' 
        ' TopMargin
        ' 
        TopMargin.Dpi = 254F
        TopMargin.HeightF = 0F
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254F)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' BottomMargin
        ' 
        BottomMargin.Dpi = 254F
        BottomMargin.HeightF = 0F
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254F)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' DsImpressao1
        ' 
        DsImpressao1.DataSetName = "dsImpressao"
        DsImpressao1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' 
        ' rptDrametoVitrine2
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin})
        DataMember = "etiquetas_outras"
        DataSource = DsImpressao1
        Dpi = 254F
        Margins = New DevExpress.Drawing.DXMargins(150F, 0F, 0F, 0F)
        PageHeight = 330
        PageWidth = 800
        PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
        ReportPrintOptions.DetailCountOnEmptyDataSource = 0
        ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        SnapGridSize = 25F
        Version = "16.1"
        CType(DsImpressao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DsImpressao1 As dsImpressao
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
