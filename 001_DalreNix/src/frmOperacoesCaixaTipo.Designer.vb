Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOperacoesCaixaTipo
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOperacoesCaixaTipo))
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.tilPrincipal = New DevExpress.XtraEditors.TileControl()
        Me.tilGrupos = New DevExpress.XtraEditors.TileGroup()
        Me.til1 = New DevExpress.XtraEditors.TileItem()
        Me.til2 = New DevExpress.XtraEditors.TileItem()
        Me.til3 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.SuspendLayout()
        '
        'tilPrincipal
        '
        Me.tilPrincipal.AllowDrag = False
        Me.tilPrincipal.AllowItemHover = True
        Me.tilPrincipal.AllowSelectedItem = True
        Me.tilPrincipal.AppearanceItem.Hovered.BackColor = System.Drawing.Color.LightGray
        Me.tilPrincipal.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.tilPrincipal.AppearanceItem.Normal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tilPrincipal.AppearanceItem.Normal.BorderColor = System.Drawing.Color.DarkGray
        Me.tilPrincipal.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceItem.Normal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseFont = True
        Me.tilPrincipal.AppearanceItem.Normal.Options.UseForeColor = True
        Me.tilPrincipal.AppearanceText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tilPrincipal.AppearanceText.ForeColor = System.Drawing.Color.Navy
        Me.tilPrincipal.AppearanceText.Options.UseFont = True
        Me.tilPrincipal.AppearanceText.Options.UseForeColor = True
        Me.tilPrincipal.ColumnCount = 3
        Me.tilPrincipal.Cursor = System.Windows.Forms.Cursors.Default
        Me.tilPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tilPrincipal.Groups.Add(Me.tilGrupos)
        Me.tilPrincipal.IndentBetweenItems = 5
        Me.tilPrincipal.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.[Single]
        Me.tilPrincipal.ItemSize = 90
        Me.tilPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tilPrincipal.MaxId = 44
        Me.tilPrincipal.Name = "tilPrincipal"
        Me.tilPrincipal.OptionsAdaptiveLayout.ItemMinSize = New System.Drawing.Size(75, 75)
        Me.tilPrincipal.OptionsLayout.RestoreTileContent = False
        Me.tilPrincipal.Padding = New System.Windows.Forms.Padding(5)
        Me.tilPrincipal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tilPrincipal.Size = New System.Drawing.Size(389, 209)
        Me.tilPrincipal.TabIndex = 1
        Me.tilPrincipal.Text = "Grupo"
        '
        'tilGrupos
        '
        Me.tilGrupos.Items.Add(Me.til1)
        Me.tilGrupos.Items.Add(Me.til2)
        Me.tilGrupos.Items.Add(Me.til3)
        Me.tilGrupos.Items.Add(Me.TileItem1)
        Me.tilGrupos.Name = "tilGrupos"
        '
        'til1
        '
        TileItemElement1.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement1.Text = "TIPO4"
        Me.til1.Elements.Add(TileItemElement1)
        Me.til1.Id = 4
        Me.til1.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.til1.Name = "til1"
        '
        'til2
        '
        TileItemElement2.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage1"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement2.Text = "TIPO5"
        Me.til2.Elements.Add(TileItemElement2)
        Me.til2.Id = 5
        Me.til2.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.til2.Name = "til2"
        '
        'til3
        '
        TileItemElement3.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage2"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement3.Text = "TIPO6"
        Me.til3.Elements.Add(TileItemElement3)
        Me.til3.Id = 6
        Me.til3.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.til3.Name = "til3"
        '
        'TileItem1
        '
        TileItemElement4.ImageOptions.SvgImage = CType(resources.GetObject("resource.SvgImage3"), DevExpress.Utils.Svg.SvgImage)
        TileItemElement4.Text = "CANCELAR"
        Me.TileItem1.Elements.Add(TileItemElement4)
        Me.TileItem1.Id = 43
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.TileItem1.Name = "TileItem1"
        '
        'frmOperacoesCaixaTipo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 209)
        Me.Controls.Add(Me.tilPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOperacoesCaixaTipo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Escolher Tipo"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tilPrincipal As DevExpress.XtraEditors.TileControl
    Friend WithEvents tilGrupos As DevExpress.XtraEditors.TileGroup
    Friend WithEvents til1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents til3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents til2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
End Class
End Namespace
