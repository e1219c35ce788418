Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTEF_Valores
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTEF_Valores))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdFechar = New DevExpress.XtraEditors.SimpleButton()
        Me.fraValores = New DevExpress.XtraEditors.GroupControl()
        Me.calValor = New DevExpress.XtraEditors.CalcEdit()
        Me.txtValor = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.fraValores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraValores.SuspendLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cmdAnterior)
        Me.PanelControl1.Controls.Add(Me.cmdConfirma)
        Me.PanelControl1.Controls.Add(Me.cmdFechar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 73)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(419, 84)
        Me.PanelControl1.TabIndex = 3
        '
        'cmdAnterior
        '
        Me.cmdAnterior.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAnterior.Appearance.Options.UseFont = True
        Me.cmdAnterior.Appearance.Options.UseTextOptions = True
        Me.cmdAnterior.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdAnterior.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdAnterior.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdAnterior.ImageOptions.SvgImage = CType(resources.GetObject("cmdAnterior.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdAnterior.Location = New System.Drawing.Point(265, 2)
        Me.cmdAnterior.Name = "cmdAnterior"
        Me.cmdAnterior.Size = New System.Drawing.Size(76, 80)
        Me.cmdAnterior.TabIndex = 1
        Me.cmdAnterior.Text = "Tela Anterior"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfirma.Appearance.Options.UseFont = True
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(76, 80)
        Me.cmdConfirma.TabIndex = 0
        Me.cmdConfirma.Text = "Confirma"
        '
        'cmdFechar
        '
        Me.cmdFechar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFechar.Appearance.Options.UseFont = True
        Me.cmdFechar.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdFechar.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdFechar.ImageOptions.SvgImage = CType(resources.GetObject("cmdFechar.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdFechar.Location = New System.Drawing.Point(341, 2)
        Me.cmdFechar.Name = "cmdFechar"
        Me.cmdFechar.Size = New System.Drawing.Size(76, 80)
        Me.cmdFechar.TabIndex = 2
        Me.cmdFechar.Text = "Fechar"
        '
        'fraValores
        '
        Me.fraValores.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraValores.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.fraValores.AppearanceCaption.Options.UseFont = True
        Me.fraValores.AppearanceCaption.Options.UseForeColor = True
        Me.fraValores.Controls.Add(Me.calValor)
        Me.fraValores.Controls.Add(Me.txtValor)
        Me.fraValores.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraValores.Location = New System.Drawing.Point(0, 0)
        Me.fraValores.Name = "fraValores"
        Me.fraValores.Size = New System.Drawing.Size(419, 73)
        Me.fraValores.TabIndex = 2
        Me.fraValores.Text = "texto"
        '
        'calValor
        '
        Me.calValor.Dock = System.Windows.Forms.DockStyle.Top
        Me.calValor.Location = New System.Drawing.Point(2, 49)
        Me.calValor.Name = "calValor"
        Me.calValor.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.calValor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calValor.Properties.Appearance.Options.UseBackColor = True
        Me.calValor.Properties.Appearance.Options.UseFont = True
        Me.calValor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.calValor.Properties.DisplayFormat.FormatString = "n2"
        Me.calValor.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.EditFormat.FormatString = "n2"
        Me.calValor.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.calValor.Properties.Mask.EditMask = "n2"
        Me.calValor.Properties.MaxLength = 10
        Me.calValor.Size = New System.Drawing.Size(415, 28)
        Me.calValor.TabIndex = 4
        '
        'txtValor
        '
        Me.txtValor.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtValor.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValor.Location = New System.Drawing.Point(2, 22)
        Me.txtValor.Name = "txtValor"
        Me.txtValor.Size = New System.Drawing.Size(415, 27)
        Me.txtValor.TabIndex = 0
        '
        'frmTEF_Valores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(419, 157)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.fraValores)
        Me.IconOptions.ShowIcon = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTEF_Valores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informações TEF"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.fraValores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraValores.ResumeLayout(False)
        Me.fraValores.PerformLayout()
        CType(Me.calValor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdAnterior As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFechar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraValores As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtValor As TextBox
    Friend WithEvents calValor As DevExpress.XtraEditors.CalcEdit
End Class
End Namespace
