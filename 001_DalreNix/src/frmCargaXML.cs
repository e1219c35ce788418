/*
 * A fixed-size dialog whose buttons are never wired to the close box. It lets the user pick an XML
 * load file and, after checks and a confirmation, wipes the local store tables and reloads them
 * from that file. The text of lblArquivo is the only state shared between the handlers. The
 * select-file button writes the chosen path there, and the run button reads it back for every
 * check and for the reload. While the reload runs, the shared store flag emcomunicacao is raised,
 * so a second communication cannot start at the same time.
 */
using DevExpress.Utils.Svg;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace DalreNix
{
    /// <summary>
    /// Each control field is reached through a property whose setter rewires the Click handler, so
    /// any assignment of a button also moves its event subscription.
    /// </summary>
    [DesignerGenerated]
	public class frmCargaXML : DevExpress.XtraEditors.XtraForm
	{
		/// <summary>
		/// Holds components that need disposal; InitializeComponent never fills it here, so it may
		/// stay null, which Dispose allows for.
		/// </summary>
		private IContainer components;

		[AccessedThroughProperty("PanelControl1")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.PanelControl _PanelControl1;

		[AccessedThroughProperty("SimpleButton1")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.SimpleButton _SimpleButton1;

		[AccessedThroughProperty("SimpleButton2")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.SimpleButton _SimpleButton2;

		[AccessedThroughProperty("lblArquivo")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.LabelControl _lblArquivo;

		[AccessedThroughProperty("LabelControl1")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.LabelControl _LabelControl1;

		[AccessedThroughProperty("LabelControl2")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.LabelControl _LabelControl2;

		[AccessedThroughProperty("LabelControl4")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.LabelControl _LabelControl4;

		[AccessedThroughProperty("PanelControl2")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.PanelControl _PanelControl2;

		[AccessedThroughProperty("SimpleButton3")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.SimpleButton _SimpleButton3;

		[AccessedThroughProperty("GroupControl1")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private DevExpress.XtraEditors.GroupControl _GroupControl1;

		[AccessedThroughProperty("OpenFileDialog1")]
		[DebuggerBrowsable(DebuggerBrowsableState.Never)]
		private OpenFileDialog _OpenFileDialog1;

		/// <summary>
		/// OR-ed into the window class style in CreateParams, where Windows reads this bit as
		/// disabling the close command, so the dialog can only be left through its own buttons.
		/// </summary>
		private const int CP_NOCLOSE_BUTTON = 512;

		public frmCargaXML()
		{
			// The Load handler is attached before the controls exist, but it only runs when the
			// form is shown, by which time lblArquivo has been created.
			base.Load += new EventHandler(frmCargaXML_Load);
			InitializeComponent();
		}

		[DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
                components.Dispose();
            base.Dispose(disposing);
        }

		/// <summary>
		/// Docked controls are laid out from the last one added back to the first. PanelControl1
		/// takes the bottom 71 pixels (y 290). Then LabelControl4, LabelControl2 and LabelControl1
		/// stack from the top at y 0, 55 and 110. PanelControl2 sits above the bottom panel at y
		/// 219. Changing the order of the Controls.Add calls changes this stacking.
		/// </summary>
		[DebuggerStepThrough()]
		private void InitializeComponent()
		{
            ComponentResourceManager resources = new ComponentResourceManager(typeof(frmCargaXML));
            this.PanelControl1 = new DevExpress.XtraEditors.PanelControl();
            this.SimpleButton1 = new DevExpress.XtraEditors.SimpleButton();
            this.SimpleButton2 = new DevExpress.XtraEditors.SimpleButton();
            this.lblArquivo = new DevExpress.XtraEditors.LabelControl();
            this.LabelControl1 = new DevExpress.XtraEditors.LabelControl();
            this.LabelControl2 = new DevExpress.XtraEditors.LabelControl();
            this.LabelControl4 = new DevExpress.XtraEditors.LabelControl();
            this.PanelControl2 = new DevExpress.XtraEditors.PanelControl();
            this.GroupControl1 = new DevExpress.XtraEditors.GroupControl();
            this.SimpleButton3 = new DevExpress.XtraEditors.SimpleButton();
            this.OpenFileDialog1 = new OpenFileDialog();
            ((ISupportInitialize)this.PanelControl1).BeginInit();
            this.PanelControl1.SuspendLayout();
            ((ISupportInitialize)this.PanelControl2).BeginInit();
            this.PanelControl2.SuspendLayout();
            ((ISupportInitialize)this.GroupControl1).BeginInit();
            this.GroupControl1.SuspendLayout();
            this.SuspendLayout();
            this.PanelControl1.Controls.Add(this.SimpleButton1);
            this.PanelControl1.Controls.Add(this.SimpleButton2);
            this.PanelControl1.Dock = DockStyle.Bottom;
            this.PanelControl1.Location = new Point(0, 290);
            this.PanelControl1.Name = "PanelControl1";
            this.PanelControl1.Size = new Size(661, 71);
            this.PanelControl1.TabIndex = 29;
            this.SimpleButton1.Appearance.Font = new Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.SimpleButton1.Appearance.ForeColor = Color.Navy;
            this.SimpleButton1.Appearance.Options.UseFont = true;
            this.SimpleButton1.Appearance.Options.UseForeColor = true;
            this.SimpleButton1.Appearance.Options.UseTextOptions = true;
            this.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.SimpleButton1.Dock = DockStyle.Left;
            this.SimpleButton1.ImageOptions.SvgImage = (SvgImage)resources.GetObject("SimpleButton1.ImageOptions.SvgImage");
            this.SimpleButton1.Location = new Point(2, 2);
            this.SimpleButton1.Name = "SimpleButton1";
            this.SimpleButton1.Size = new Size(125, 67);
            this.SimpleButton1.TabIndex = 22;
            this.SimpleButton1.Text = "Fazer Carga Completa";
            this.SimpleButton2.Appearance.Font = new Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.SimpleButton2.Appearance.ForeColor = Color.Navy;
            this.SimpleButton2.Appearance.Options.UseFont = true;
            this.SimpleButton2.Appearance.Options.UseForeColor = true;
            this.SimpleButton2.Appearance.Options.UseTextOptions = true;
            this.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.SimpleButton2.Dock = DockStyle.Right;
            this.SimpleButton2.ImageOptions.SvgImage = (SvgImage)resources.GetObject("SimpleButton2.ImageOptions.SvgImage");
            this.SimpleButton2.Location = new Point(534, 2);
            this.SimpleButton2.Name = "SimpleButton2";
            this.SimpleButton2.Size = new Size(125, 67);
            this.SimpleButton2.TabIndex = 27;
            this.SimpleButton2.Text = "Cancelar";
            this.lblArquivo.Appearance.Font = new Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.lblArquivo.Appearance.Options.UseFont = true;
            this.lblArquivo.Appearance.Options.UseTextOptions = true;
            this.lblArquivo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.lblArquivo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center;
            this.lblArquivo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.lblArquivo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical;
            this.lblArquivo.Dock = DockStyle.Fill;
            this.lblArquivo.Location = new Point(2, 22);
            this.lblArquivo.Name = "lblArquivo";
            this.lblArquivo.Size = new Size(528, 43);
            this.lblArquivo.TabIndex = 32;
            this.LabelControl1.Appearance.Font = new Font("Tahoma", 14.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.LabelControl1.Appearance.Options.UseFont = true;
            this.LabelControl1.Appearance.Options.UseTextOptions = true;
            this.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center;
            this.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical;
            this.LabelControl1.Dock = DockStyle.Top;
            this.LabelControl1.Location = new Point(0, 110);
            this.LabelControl1.Name = "LabelControl1";
            this.LabelControl1.Size = new Size(661, 78);
            this.LabelControl1.TabIndex = 30;
            this.LabelControl1.Text = "Os dados iniciais necessários para começar as operações na Loja serão carregados a partir do Arquivo XML selecionado.";
            this.LabelControl2.Appearance.Font = new Font("Tahoma", 14.25F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.LabelControl2.Appearance.Options.UseFont = true;
            this.LabelControl2.Appearance.Options.UseTextOptions = true;
            this.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center;
            this.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical;
            this.LabelControl2.Dock = DockStyle.Top;
            this.LabelControl2.Location = new Point(0, 55);
            this.LabelControl2.Name = "LabelControl2";
            this.LabelControl2.Size = new Size(661, 55);
            this.LabelControl2.TabIndex = 31;
            this.LabelControl2.Text = "Este procedimento irá apagar todas as informações do Banco de Dados da Loja. Vendas realizadas não serão apagadas.";
            this.LabelControl4.Appearance.Font = new Font("Tahoma", 21.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.LabelControl4.Appearance.Options.UseFont = true;
            this.LabelControl4.Appearance.Options.UseTextOptions = true;
            this.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center;
            this.LabelControl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center;
            this.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical;
            this.LabelControl4.Dock = DockStyle.Top;
            this.LabelControl4.Location = new Point(0, 0);
            this.LabelControl4.Name = "LabelControl4";
            this.LabelControl4.Size = new Size(661, 55);
            this.LabelControl4.TabIndex = 33;
            this.LabelControl4.Text = "Atenção!";
            this.PanelControl2.Controls.Add(this.GroupControl1);
            this.PanelControl2.Controls.Add(this.SimpleButton3);
            this.PanelControl2.Dock = DockStyle.Bottom;
            this.PanelControl2.Location = new Point(0, 219);
            this.PanelControl2.Name = "PanelControl2";
            this.PanelControl2.Size = new Size(661, 71);
            this.PanelControl2.TabIndex = 34;
            this.GroupControl1.AppearanceCaption.Font = new Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.GroupControl1.AppearanceCaption.ForeColor = Color.Navy;
            this.GroupControl1.AppearanceCaption.Options.UseFont = true;
            this.GroupControl1.AppearanceCaption.Options.UseForeColor = true;
            this.GroupControl1.Controls.Add(this.lblArquivo);
            this.GroupControl1.Dock = DockStyle.Fill;
            this.GroupControl1.Location = new Point(127, 2);
            this.GroupControl1.Name = "GroupControl1";
            this.GroupControl1.Size = new Size(532, 67);
            this.GroupControl1.TabIndex = 23;
            this.GroupControl1.Text = "Arquivo Selecionado";
            this.SimpleButton3.Appearance.Font = new Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, 0);
            this.SimpleButton3.Appearance.ForeColor = Color.Navy;
            this.SimpleButton3.Appearance.Options.UseFont = true;
            this.SimpleButton3.Appearance.Options.UseForeColor = true;
            this.SimpleButton3.Appearance.Options.UseTextOptions = true;
            this.SimpleButton3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap;
            this.SimpleButton3.Dock = DockStyle.Left;
            this.SimpleButton3.ImageOptions.SvgImage = (SvgImage)resources.GetObject("SimpleButton3.ImageOptions.SvgImage");
            this.SimpleButton3.Location = new Point(2, 2);
            this.SimpleButton3.Name = "SimpleButton3";
            this.SimpleButton3.Size = new Size(125, 67);
            this.SimpleButton3.TabIndex = 22;
            this.SimpleButton3.Text = "Selecionar Arquivo XML";
            this.OpenFileDialog1.FileName = "OpenFileDialog1";
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(661, 361);
            this.Controls.Add(this.PanelControl2);
            this.Controls.Add(this.LabelControl1);
            this.Controls.Add(this.LabelControl2);
            this.Controls.Add(this.LabelControl4);
            this.Controls.Add(this.PanelControl1);
            this.FormBorderStyle = FormBorderStyle.FixedSingle;
            this.IconOptions.ShowIcon = false;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "frmCargaXML";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Comunicação (Carga Completa Arquivo XML)";
            ((ISupportInitialize)this.PanelControl1).EndInit();
            this.PanelControl1.ResumeLayout(false);
            ((ISupportInitialize)this.PanelControl2).EndInit();
            this.PanelControl2.ResumeLayout(false);
            ((ISupportInitialize)this.GroupControl1).EndInit();
            this.GroupControl1.ResumeLayout(false);
            this.ResumeLayout(false);
        }

        internal virtual DevExpress.XtraEditors.PanelControl PanelControl1
        {
            get
            {
                return this._PanelControl1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._PanelControl1 = value;
            }
        }

        internal virtual DevExpress.XtraEditors.SimpleButton SimpleButton1
        {
            get
            {
                return this._SimpleButton1;
            }
            // Marked Synchronized, so the setter locks on the form instance. It unhooks
            // SimpleButton1_Click from the old button before hooking it to the new one, which
            // keeps the handler from firing twice or staying on a discarded button.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler value2 = this.SimpleButton1_Click;
                if (this._SimpleButton1 != null)
                {
                    ((Control)this._SimpleButton1).Click -= value2;
                }
                this._SimpleButton1 = value;
                if (this._SimpleButton1 != null)
                {
                    ((Control)this._SimpleButton1).Click += value2;
                }
            }
        }

        internal virtual DevExpress.XtraEditors.SimpleButton SimpleButton2
        {
            get
            {
                return this._SimpleButton2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = this.SimpleButton2_Click;
                if (this._SimpleButton2 != null)
                {
                    ((Control)this._SimpleButton2).Click -= eventHandler;
                }
                this._SimpleButton2 = value;
                if (this._SimpleButton2 != null)
                {
                    ((Control)this._SimpleButton2).Click += eventHandler;
                }
            }
        }

        internal virtual DevExpress.XtraEditors.LabelControl lblArquivo
        {
            get
            {
                return this._lblArquivo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._lblArquivo = value;
            }
        }

        internal virtual DevExpress.XtraEditors.LabelControl LabelControl1
        {
            get
            {
                return this._LabelControl1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LabelControl1 = value;
            }
        }

        internal virtual DevExpress.XtraEditors.LabelControl LabelControl2
        {
            get
            {
                return this._LabelControl2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LabelControl2 = value;
            }
        }

        internal virtual DevExpress.XtraEditors.LabelControl LabelControl4
        {
            get
            {
                return this._LabelControl4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._LabelControl4 = value;
            }
        }

        internal virtual DevExpress.XtraEditors.PanelControl PanelControl2
        {
            get
            {
                return this._PanelControl2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._PanelControl2 = value;
            }
        }

        internal virtual DevExpress.XtraEditors.SimpleButton SimpleButton3
        {
            get
            {
                return this._SimpleButton3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler eventHandler = this.SimpleButton3_Click;
                if (this._SimpleButton3 != null)
                {
                    ((Control)this._SimpleButton3).Click -= eventHandler;
                }
                this._SimpleButton3 = value;
                if (this._SimpleButton3 != null)
                {
                    ((Control)this._SimpleButton3).Click += eventHandler;
                }
            }
        }

        internal virtual DevExpress.XtraEditors.GroupControl GroupControl1
        {
            get
            {
                return this._GroupControl1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._GroupControl1 = value;
            }
        }

        internal virtual OpenFileDialog OpenFileDialog1
        {
            get
            {
                return this._OpenFileDialog1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._OpenFileDialog1 = value;
            }
        }

        /// <summary>
        /// Read by WinForms when the window handle is created, so the flag takes effect before the
        /// form first appears.
        /// </summary>
        protected override CreateParams CreateParams
        {
            get
            {
                CreateParams createParams = base.CreateParams;
                createParams.ClassStyle |= CP_NOCLOSE_BUTTON;
                return createParams;
            }
        }

        private void frmCargaXML_Load(object sender, EventArgs e)
        {
            // Clearing the label makes an empty string mean that no file has been chosen yet,
            // which SimpleButton1_Click relies on.
            lblArquivo.Text = "";
        }

        private void SimpleButton2_Click(object sender, EventArgs e)
        {
            // Disposing the form ends the dialog without setting any DialogResult, so the caller
            // gets no success or cancel value back.
            Dispose();
        }

        private void SimpleButton3_Click(object sender, EventArgs e)
        {
            OpenFileDialog1.Filter = "Arquivos Carga|*.XML";
            OpenFileDialog1.FilterIndex = 2;
            // Resetting the name first makes a cancelled dialog leave it empty. The check below
            // then returns, and the label keeps whatever file was chosen before.
            OpenFileDialog1.FileName = "";
            OpenFileDialog1.ShowDialog();
            if (Operators.CompareString(OpenFileDialog1.FileName.ToString(), "", false) == 0)
            {
                return;
            }
            // The trimmed path stored here is the value later passed to File.Exists, ReadXml and
            // the reload routine.
            lblArquivo.Text = Strings.Trim(OpenFileDialog1.FileName);
        }

        private void SimpleButton1_Click(object sender, EventArgs e)
        {
            // The checks run in a fixed order: a file must be chosen, no communication may be
            // running, and the file must exist. Each failure shows a message and stops before
            // anything is changed.
            if (Operators.CompareString(lblArquivo.Text, "", false) == 0)
            {
                Rotinas.mensagem("Atenção!", "Selecione o arquivo XML.");
                return;
            }
            if (VariaveisPublicas.stLoja.emcomunicacao)
            {
                Rotinas.mensagem("Atenção!", "Sistema em comunicação no momento. Tente mais tarde.");
                return;
            }
            if (!System.IO.File.Exists(lblArquivo.Text))
            {
                Rotinas.mensagem("Atenção!", "Arquivo " + lblArquivo.Text + " não existe.");
                return;
            }
            // Ownership of the file is checked only when the store has a non-empty sigla; with an
            // empty sigla the file is accepted without being parsed here.
            if (Operators.CompareString(VariaveisPublicas.stLoja.sigla, "", false) != 0)
            {
                DataSet dataSet = new DataSet();
                
                // The XML is parsed once just for checking. The DataSet is then dropped, and the
                // reload routine receives the path, not this data.
                Rotinas.exibir_aguardando();
                try
                {
                    dataSet.ReadXml(lblArquivo.Text);
                }
                catch (Exception)
                {
                    // The wait indicator is closed on both the failure path and the success path,
                    // so it never stays on screen after a parse error.
                    Rotinas.fechar_aguardando();
                    Rotinas.mensagem("Atenção!", "Arquivo XML inválido.");
                    return;
                }
                Rotinas.fechar_aguardando();
                // The file needs a "loja" table with at least one row, because the next check
                // reads row 0 directly.
                if (!dataSet.Tables.Contains("loja") || dataSet.Tables["loja"].Rows.Count == 0)
                {
                    Rotinas.mensagem("Atenção!", "Arquivo XML inválido.");
                    return;
                }
                // Compares the store sigla with siglaloja in the first loja row using binary
                // comparison, so a difference in letter case counts as a mismatch.
                if (Operators.ConditionalCompareObjectNotEqual(VariaveisPublicas.stLoja.sigla, dataSet.Tables["loja"].Rows[0]["siglaloja"], false))
                {
                    Rotinas.mensagem("Atenção!", "Este arquivo não foi gerado para esta loja.");
                    return;
                }
            }
            // Both flags start true, so a skipped update step is not reported as a failure; when
            // deletion fails, the method returns before the update flag is read.
            bool tabelasApagadas = true;
            bool tabelasAtualizadas = true;
            if (Rotinas.confirma("Carga Completa XML", "Confirma carga completa do banco de dados ?"))
            {
                // Raised before any table is touched, so another click during the reload stops at
                // the emcomunicacao check above.
                VariaveisPublicas.stLoja.emcomunicacao = true;
                Rotinas.exibir_aguardando();
                tabelasApagadas = RotinasComunicacao.apagar_tabelas_locais();
                if (tabelasApagadas)
                {
                    // The reload runs only after the local tables were deleted successfully, so
                    // failed deletion never leads to data being loaded on top of old rows. The
                    // first argument is passed as true.
                    tabelasAtualizadas = RotinasComunicacao.atualizacao_tabelas_servidor(true, lblArquivo.Text);
                }
                Rotinas.fechar_aguardando();
                // The flag and the wait indicator are reset before any result message is shown, so
                // a modal error box does not leave the store marked as communicating.
                VariaveisPublicas.stLoja.emcomunicacao = false;
                if (!tabelasApagadas)
                {
                    Rotinas.erro_comum("Não foi possível deletar as tabelas locais.");
                    return;
                }
                if (!tabelasAtualizadas)
                {
                    Rotinas.erro_comum("Não foi possível fazer a atualização das tabelas.");
                }
                else
                {
                    Rotinas.mensagem("Atualização", "Processamento das atualizações efetuadas com sucesso.");
                    // The form closes only on success; after an update failure it stays open so
                    // the load can be tried again.
                    Dispose();
                }
            }
        }
    }
}
