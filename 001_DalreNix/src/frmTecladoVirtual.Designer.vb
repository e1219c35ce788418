Namespace DalreNix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTecladoVirtual
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTecladoVirtual))
        Me.fraSenha = New DevExpress.XtraEditors.GroupControl()
        Me.txtSenha = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdCancela = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdConfirma = New DevExpress.XtraEditors.SimpleButton()
        Me.FraUsuario = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.UsuarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsApoio = New DalreNix.dsApoio()
        Me.TecladovirtualBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bt03 = New DevExpress.XtraEditors.SimpleButton()
        Me.bt04 = New DevExpress.XtraEditors.SimpleButton()
        Me.bt02 = New DevExpress.XtraEditors.SimpleButton()
        Me.bt01 = New DevExpress.XtraEditors.SimpleButton()
        Me.bt05 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.fraTeclas = New DevExpress.XtraEditors.PanelControl()
        CType(Me.fraSenha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraSenha.SuspendLayout()
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.FraUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FraUsuario.SuspendLayout()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TecladovirtualBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraTeclas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraTeclas.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraSenha
        '
        Me.fraSenha.Controls.Add(Me.txtSenha)
        Me.fraSenha.CustomHeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.fraSenha.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraSenha.Location = New System.Drawing.Point(0, 224)
        Me.fraSenha.Name = "fraSenha"
        Me.fraSenha.Size = New System.Drawing.Size(250, 63)
        Me.fraSenha.TabIndex = 8
        Me.fraSenha.Text = "Senha"
        '
        'txtSenha
        '
        Me.txtSenha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSenha.Location = New System.Drawing.Point(2, 22)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSenha.Properties.Appearance.Options.UseFont = True
        Me.txtSenha.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtSenha.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.txtSenha.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtSenha.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtSenha.Properties.MaxLength = 10
        Me.txtSenha.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSenha.Properties.ReadOnly = True
        Me.txtSenha.Size = New System.Drawing.Size(246, 38)
        Me.txtSenha.TabIndex = 9
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.cmdCancela)
        Me.PanelControl2.Controls.Add(Me.cmdConfirma)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 288)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(250, 77)
        Me.PanelControl2.TabIndex = 11
        '
        'cmdCancela
        '
        Me.cmdCancela.Appearance.Options.UseTextOptions = True
        Me.cmdCancela.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdCancela.Dock = System.Windows.Forms.DockStyle.Right
        Me.cmdCancela.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdCancela.ImageOptions.SvgImage = CType(resources.GetObject("cmdCancela.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdCancela.Location = New System.Drawing.Point(172, 2)
        Me.cmdCancela.Name = "cmdCancela"
        Me.cmdCancela.Size = New System.Drawing.Size(76, 73)
        Me.cmdCancela.TabIndex = 13
        Me.cmdCancela.Text = "Cancela"
        '
        'cmdConfirma
        '
        Me.cmdConfirma.Appearance.Options.UseTextOptions = True
        Me.cmdConfirma.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.cmdConfirma.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdConfirma.ImageOptions.Image = My.Resources.Resources.confirma
        Me.cmdConfirma.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.cmdConfirma.ImageOptions.SvgImage = CType(resources.GetObject("cmdConfirma.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.cmdConfirma.Location = New System.Drawing.Point(2, 2)
        Me.cmdConfirma.Name = "cmdConfirma"
        Me.cmdConfirma.Size = New System.Drawing.Size(76, 73)
        Me.cmdConfirma.TabIndex = 12
        Me.cmdConfirma.Text = "Confirma"
        '
        'FraUsuario
        '
        Me.FraUsuario.Controls.Add(Me.LookUpEdit1)
        Me.FraUsuario.Dock = System.Windows.Forms.DockStyle.Top
        Me.FraUsuario.Location = New System.Drawing.Point(0, 0)
        Me.FraUsuario.Name = "FraUsuario"
        Me.FraUsuario.Size = New System.Drawing.Size(250, 56)
        Me.FraUsuario.TabIndex = 0
        Me.FraUsuario.Text = "Usuário"
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(2, 22)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.LookUpEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.LookUpEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.LookUpEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.LookUpEdit1.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("descricao", "Usuário", 75, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit1.Properties.DataSource = Me.UsuarioBindingSource
        Me.LookUpEdit1.Properties.DisplayMember = "descricao"
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Properties.ValueMember = "codigo"
        Me.LookUpEdit1.Size = New System.Drawing.Size(246, 34)
        Me.LookUpEdit1.TabIndex = 1
        '
        'UsuarioBindingSource
        '
        Me.UsuarioBindingSource.DataMember = "usuario"
        Me.UsuarioBindingSource.DataSource = Me.DsApoio
        '
        'DsApoio
        '
        Me.DsApoio.DataSetName = "dsApoio"
        Me.DsApoio.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TecladovirtualBindingSource
        '
        Me.TecladovirtualBindingSource.DataMember = "tecladovirtual"
        Me.TecladovirtualBindingSource.DataSource = Me.DsApoio
        '
        'bt03
        '
        Me.bt03.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt03.Appearance.Options.UseFont = True
        Me.bt03.Location = New System.Drawing.Point(169, 5)
        Me.bt03.Name = "bt03"
        Me.bt03.Size = New System.Drawing.Size(76, 76)
        Me.bt03.TabIndex = 5
        Me.bt03.Text = "3 ou 4"
        '
        'bt04
        '
        Me.bt04.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt04.Appearance.Options.UseFont = True
        Me.bt04.Location = New System.Drawing.Point(87, 87)
        Me.bt04.Name = "bt04"
        Me.bt04.Size = New System.Drawing.Size(76, 76)
        Me.bt04.TabIndex = 6
        Me.bt04.Text = "9 ou 0"
        '
        'bt02
        '
        Me.bt02.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt02.Appearance.Options.UseFont = True
        Me.bt02.Location = New System.Drawing.Point(87, 5)
        Me.bt02.Name = "bt02"
        Me.bt02.Size = New System.Drawing.Size(76, 76)
        Me.bt02.TabIndex = 4
        Me.bt02.Text = "7 ou 8"
        '
        'bt01
        '
        Me.bt01.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt01.Appearance.Options.UseFont = True
        Me.bt01.Location = New System.Drawing.Point(5, 5)
        Me.bt01.Name = "bt01"
        Me.bt01.Size = New System.Drawing.Size(76, 76)
        Me.bt01.TabIndex = 3
        Me.bt01.Text = "5 ou 6"
        '
        'bt05
        '
        Me.bt05.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt05.Appearance.Options.UseFont = True
        Me.bt05.Location = New System.Drawing.Point(5, 87)
        Me.bt05.Name = "bt05"
        Me.bt05.Size = New System.Drawing.Size(76, 76)
        Me.bt05.TabIndex = 7
        Me.bt05.Text = "1 ou 2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(169, 87)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(76, 76)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Limpar"
        '
        'fraTeclas
        '
        Me.fraTeclas.Controls.Add(Me.SimpleButton1)
        Me.fraTeclas.Controls.Add(Me.bt05)
        Me.fraTeclas.Controls.Add(Me.bt01)
        Me.fraTeclas.Controls.Add(Me.bt02)
        Me.fraTeclas.Controls.Add(Me.bt04)
        Me.fraTeclas.Controls.Add(Me.bt03)
        Me.fraTeclas.Dock = System.Windows.Forms.DockStyle.Top
        Me.fraTeclas.Location = New System.Drawing.Point(0, 56)
        Me.fraTeclas.Name = "fraTeclas"
        Me.fraTeclas.Size = New System.Drawing.Size(250, 168)
        Me.fraTeclas.TabIndex = 2
        '
        'frmTecladoVirtual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(250, 365)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.fraSenha)
        Me.Controls.Add(Me.fraTeclas)
        Me.Controls.Add(Me.FraUsuario)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IconOptions.ShowIcon = False
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTecladoVirtual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Teclado Virtual"
        CType(Me.fraSenha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraSenha.ResumeLayout(False)
        CType(Me.txtSenha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.FraUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FraUsuario.ResumeLayout(False)
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApoio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TecladovirtualBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraTeclas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraTeclas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraSenha As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtSenha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cmdCancela As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdConfirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TecladovirtualBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FraUsuario As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DsApoio As DalreNix.dsApoio
    Friend WithEvents UsuarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bt03 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bt04 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bt02 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bt01 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bt05 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fraTeclas As DevExpress.XtraEditors.PanelControl
End Class
End Namespace
