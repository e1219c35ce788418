Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlteracaoGeralPrecos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAlteracaoGeralPrecos))
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        fraTopo = New DevExpress.XtraEditors.PanelControl()
        SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        fraRodape = New DevExpress.XtraEditors.PanelControl()
        SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        CType(fraTopo, System.ComponentModel.ISupportInitialize).BeginInit()
        fraTopo.SuspendLayout()
        CType(fraRodape, System.ComponentModel.ISupportInitialize).BeginInit()
        fraRodape.SuspendLayout()
        CType(ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.Font = New Font("Tahoma", 20.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl1.Appearance.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Appearance.Options.UseTextOptions = True
        LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl1.Dock = DockStyle.Top
        LabelControl1.Location = New Point(0, 0)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(566, 52)
        LabelControl1.TabIndex = 6
        LabelControl1.Text = "Atenção!"
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Appearance.Font = New Font("Tahoma", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl3.Appearance.Options.UseFont = True
        LabelControl3.Appearance.Options.UseTextOptions = True
        LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        LabelControl3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl3.Dock = DockStyle.Top
        LabelControl3.Location = New Point(0, 52)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Padding = New Padding(20, 0, 20, 0)
        LabelControl3.Size = New Size(566, 85)
        LabelControl3.TabIndex = 8
        LabelControl3.Text = "Este procedimento vai atualizar todos dos preços de produtos de acordo com o cadas" &
    "trado na Retaguarda."
        ' 
        ' fraTopo
        ' 
        fraTopo.Controls.Add(SimpleButton2)
        fraTopo.Controls.Add(SimpleButton1)
        fraTopo.Dock = DockStyle.Top
        fraTopo.Location = New Point(0, 137)
        fraTopo.Name = "fraTopo"
        fraTopo.Size = New Size(566, 85)
        fraTopo.TabIndex = 9
        ' 
        ' SimpleButton2
        ' 
        SimpleButton2.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SimpleButton2.Appearance.Options.UseFont = True
        SimpleButton2.Dock = DockStyle.Right
        SimpleButton2.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        SimpleButton2.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton2.Location = New Point(498, 2)
        SimpleButton2.Name = "SimpleButton2"
        SimpleButton2.Size = New Size(66, 81)
        SimpleButton2.TabIndex = 2
        SimpleButton2.Text = "Cancelar"
        ' 
        ' SimpleButton1
        ' 
        SimpleButton1.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SimpleButton1.Appearance.Options.UseFont = True
        SimpleButton1.Appearance.Options.UseTextOptions = True
        SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SimpleButton1.Dock = DockStyle.Left
        SimpleButton1.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        SimpleButton1.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton1.Location = New Point(2, 2)
        SimpleButton1.Name = "SimpleButton1"
        SimpleButton1.Size = New Size(66, 81)
        SimpleButton1.TabIndex = 1
        SimpleButton1.Text = "Carregar Preços"
        ' 
        ' fraRodape
        ' 
        fraRodape.Controls.Add(SimpleButton3)
        fraRodape.Controls.Add(SimpleButton4)
        fraRodape.Dock = DockStyle.Bottom
        fraRodape.Location = New Point(0, 266)
        fraRodape.Name = "fraRodape"
        fraRodape.Size = New Size(566, 85)
        fraRodape.TabIndex = 10
        ' 
        ' SimpleButton3
        ' 
        SimpleButton3.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SimpleButton3.Appearance.Options.UseFont = True
        SimpleButton3.Dock = DockStyle.Right
        SimpleButton3.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        SimpleButton3.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton3.Location = New Point(498, 2)
        SimpleButton3.Name = "SimpleButton3"
        SimpleButton3.Size = New Size(66, 81)
        SimpleButton3.TabIndex = 2
        SimpleButton3.Text = "Cancelar"
        ' 
        ' SimpleButton4
        ' 
        SimpleButton4.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SimpleButton4.Appearance.Options.UseFont = True
        SimpleButton4.Appearance.Options.UseTextOptions = True
        SimpleButton4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SimpleButton4.Dock = DockStyle.Left
        SimpleButton4.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        SimpleButton4.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton4.Location = New Point(2, 2)
        SimpleButton4.Name = "SimpleButton4"
        SimpleButton4.Size = New Size(66, 81)
        SimpleButton4.TabIndex = 1
        SimpleButton4.Text = "Atualizar Preços"
        ' 
        ' ProgressBarControl1
        ' 
        ProgressBarControl1.Dock = DockStyle.Fill
        ProgressBarControl1.Location = New Point(0, 222)
        ProgressBarControl1.Name = "ProgressBarControl1"
        ProgressBarControl1.Size = New Size(566, 44)
        ProgressBarControl1.TabIndex = 40
        ' 
        ' frmAlteracaoGeralPrecos
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(566, 351)
        Controls.Add(ProgressBarControl1)
        Controls.Add(fraRodape)
        Controls.Add(fraTopo)
        Controls.Add(LabelControl3)
        Controls.Add(LabelControl1)
        IconOptions.ShowIcon = False
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmAlteracaoGeralPrecos"
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Alteração Geral de Preços"
        CType(fraTopo, System.ComponentModel.ISupportInitialize).EndInit()
        fraTopo.ResumeLayout(False)
        CType(fraRodape, System.ComponentModel.ISupportInitialize).EndInit()
        fraRodape.ResumeLayout(False)
        CType(ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents fraTopo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraRodape As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
End Class
End Namespace
