using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace MegaPoky_XXL_Spielstandeditor
{
	[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class Form1 : System.Windows.Forms.Form
	{

		//Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null) {
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		//Wird vom Windows Forms-Designer benötigt.
		private System.ComponentModel.IContainer components;

		//Hinweis: Die folgende Prozedur ist für den Windows Forms-Designer erforderlich.
		//Das Bearbeiten ist mit dem Windows Forms-Designer möglich.  
		//Das Bearbeiten mit dem Code-Editor ist nicht möglich.
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			MenuStrip1 = new System.Windows.Forms.MenuStrip();
			DateiToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			NeuToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			ToolStripMenuItem1 = new System.Windows.Forms.ToolStripSeparator();
			SpeichernToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			LadenToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			ToolStripMenuItem2 = new System.Windows.Forms.ToolStripSeparator();
			SchließenToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			HilfeToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			InfoToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			GroupBox1 = new System.Windows.Forms.GroupBox();
			laune = new System.Windows.Forms.ProgressBar();
			EINSTlaune = new System.Windows.Forms.NumericUpDown();
			Label1 = new System.Windows.Forms.Label();
			GroupBox2 = new System.Windows.Forms.GroupBox();
			Label2 = new System.Windows.Forms.Label();
			EINSTgewicht = new System.Windows.Forms.NumericUpDown();
			gewicht = new System.Windows.Forms.ProgressBar();
			OpenFileDialog1 = new System.Windows.Forms.OpenFileDialog();
			SaveFileDialog1 = new System.Windows.Forms.SaveFileDialog();
			MenuStrip1.SuspendLayout();
			GroupBox1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)EINSTlaune).BeginInit();
			GroupBox2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)EINSTgewicht).BeginInit();
			SuspendLayout();
			//
			//MenuStrip1
			//
			MenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
			this.DateiToolStripMenuItem,
			this.HilfeToolStripMenuItem
		});
			MenuStrip1.Location = new System.Drawing.Point(0, 0);
			MenuStrip1.Name = "MenuStrip1";
			MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System;
			MenuStrip1.Size = new System.Drawing.Size(592, 24);
			MenuStrip1.TabIndex = 0;
			MenuStrip1.Text = "MenuStrip1";
			//
			//DateiToolStripMenuItem
			//
			DateiToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
			this.NeuToolStripMenuItem,
			this.ToolStripMenuItem1,
			this.SpeichernToolStripMenuItem,
			this.LadenToolStripMenuItem,
			this.ToolStripMenuItem2,
			this.SchließenToolStripMenuItem
		});
			DateiToolStripMenuItem.Name = "DateiToolStripMenuItem";
			DateiToolStripMenuItem.Size = new System.Drawing.Size(44, 20);
			DateiToolStripMenuItem.Text = "&Datei";
			//
			//NeuToolStripMenuItem
			//
			NeuToolStripMenuItem.Name = "NeuToolStripMenuItem";
			NeuToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			NeuToolStripMenuItem.Text = "Neu";
			//
			//ToolStripMenuItem1
			//
			ToolStripMenuItem1.Name = "ToolStripMenuItem1";
			ToolStripMenuItem1.Size = new System.Drawing.Size(149, 6);
			//
			//SpeichernToolStripMenuItem
			//
			SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem";
			SpeichernToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			SpeichernToolStripMenuItem.Text = "Speichern";
			//
			//LadenToolStripMenuItem
			//
			LadenToolStripMenuItem.Name = "LadenToolStripMenuItem";
			LadenToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			LadenToolStripMenuItem.Text = "Laden";
			//
			//ToolStripMenuItem2
			//
			ToolStripMenuItem2.Name = "ToolStripMenuItem2";
			ToolStripMenuItem2.Size = new System.Drawing.Size(149, 6);
			//
			//SchließenToolStripMenuItem
			//
			SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem";
			SchließenToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			SchließenToolStripMenuItem.Text = "Schließen";
			//
			//HilfeToolStripMenuItem
			//
			HilfeToolStripMenuItem.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] { this.InfoToolStripMenuItem });
			HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem";
			HilfeToolStripMenuItem.Size = new System.Drawing.Size(24, 20);
			HilfeToolStripMenuItem.Text = "&?";
			//
			//InfoToolStripMenuItem
			//
			InfoToolStripMenuItem.Name = "InfoToolStripMenuItem";
			InfoToolStripMenuItem.Size = new System.Drawing.Size(152, 22);
			InfoToolStripMenuItem.Text = "&Info";
			//
			//GroupBox1
			//
			GroupBox1.Controls.Add(Label1);
			GroupBox1.Controls.Add(EINSTlaune);
			GroupBox1.Controls.Add(laune);
			GroupBox1.Location = new System.Drawing.Point(12, 27);
			GroupBox1.Name = "GroupBox1";
			GroupBox1.Size = new System.Drawing.Size(568, 78);
			GroupBox1.TabIndex = 1;
			GroupBox1.TabStop = false;
			GroupBox1.Text = "Laune";
			//
			//laune
			//
			laune.Location = new System.Drawing.Point(6, 43);
			laune.Name = "laune";
			laune.Size = new System.Drawing.Size(550, 23);
			laune.TabIndex = 2;
			//
			//EINSTlaune
			//
			EINSTlaune.Location = new System.Drawing.Point(442, 17);
			EINSTlaune.Name = "EINSTlaune";
			EINSTlaune.Size = new System.Drawing.Size(120, 20);
			EINSTlaune.TabIndex = 3;
			//
			//Label1
			//
			Label1.AutoSize = true;
			Label1.Location = new System.Drawing.Point(9, 19);
			Label1.Name = "Label1";
			Label1.Size = new System.Drawing.Size(179, 13);
			Label1.TabIndex = 2;
			Label1.Text = "Stellen Sie hier die Laune Pokys ein.";
			//
			//GroupBox2
			//
			GroupBox2.Controls.Add(Label2);
			GroupBox2.Controls.Add(EINSTgewicht);
			GroupBox2.Controls.Add(gewicht);
			GroupBox2.Location = new System.Drawing.Point(12, 111);
			GroupBox2.Name = "GroupBox2";
			GroupBox2.Size = new System.Drawing.Size(568, 78);
			GroupBox2.TabIndex = 2;
			GroupBox2.TabStop = false;
			GroupBox2.Text = "Gewicht";
			//
			//Label2
			//
			Label2.AutoSize = true;
			Label2.Location = new System.Drawing.Point(9, 19);
			Label2.Name = "Label2";
			Label2.Size = new System.Drawing.Size(191, 13);
			Label2.TabIndex = 2;
			Label2.Text = "Stellen Sie hier das Gewicht Pokys ein.";
			//
			//EINSTgewicht
			//
			EINSTgewicht.Location = new System.Drawing.Point(442, 17);
			EINSTgewicht.Name = "EINSTgewicht";
			EINSTgewicht.Size = new System.Drawing.Size(120, 20);
			EINSTgewicht.TabIndex = 3;
			//
			//gewicht
			//
			gewicht.Location = new System.Drawing.Point(6, 43);
			gewicht.Name = "gewicht";
			gewicht.Size = new System.Drawing.Size(556, 23);
			gewicht.TabIndex = 2;
			//
			//OpenFileDialog1
			//
			OpenFileDialog1.FileName = "OpenFileDialog1";
			//
			//Form1
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(592, 200);
			this.Controls.Add(GroupBox2);
			this.Controls.Add(GroupBox1);
			this.Controls.Add(MenuStrip1);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
			this.MainMenuStrip = MenuStrip1;
			this.MaximizeBox = false;
			this.Name = "Form1";
			this.Text = "MegaPoky XXL Spielstandeditor";
			MenuStrip1.ResumeLayout(false);
			MenuStrip1.PerformLayout();
			GroupBox1.ResumeLayout(false);
			GroupBox1.PerformLayout();
			((System.ComponentModel.ISupportInitialize)EINSTlaune).EndInit();
			GroupBox2.ResumeLayout(false);
			GroupBox2.PerformLayout();
			((System.ComponentModel.ISupportInitialize)EINSTgewicht).EndInit();
			ResumeLayout(false);
			PerformLayout();
		}
		private System.Windows.Forms.MenuStrip _MenuStrip1;
		internal virtual System.Windows.Forms.MenuStrip MenuStrip1 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _MenuStrip1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _MenuStrip1 = value; }
		}
		private System.Windows.Forms.ToolStripMenuItem _DateiToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem DateiToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _DateiToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_DateiToolStripMenuItem != null) {
					_DateiToolStripMenuItem.Click -= DateiToolStripMenuItem_Click;
				}
				_DateiToolStripMenuItem = value;
				if (_DateiToolStripMenuItem != null) {
					_DateiToolStripMenuItem.Click += DateiToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripMenuItem _NeuToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem NeuToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _NeuToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_NeuToolStripMenuItem != null) {
					_NeuToolStripMenuItem.Click -= NeuToolStripMenuItem_Click;
				}
				_NeuToolStripMenuItem = value;
				if (_NeuToolStripMenuItem != null) {
					_NeuToolStripMenuItem.Click += NeuToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripSeparator _ToolStripMenuItem1;
		internal virtual System.Windows.Forms.ToolStripSeparator ToolStripMenuItem1 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ToolStripMenuItem1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _ToolStripMenuItem1 = value; }
		}
		private System.Windows.Forms.ToolStripMenuItem _SpeichernToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem SpeichernToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _SpeichernToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_SpeichernToolStripMenuItem != null) {
					_SpeichernToolStripMenuItem.Click -= SpeichernToolStripMenuItem_Click;
				}
				_SpeichernToolStripMenuItem = value;
				if (_SpeichernToolStripMenuItem != null) {
					_SpeichernToolStripMenuItem.Click += SpeichernToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripMenuItem _LadenToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem LadenToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _LadenToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_LadenToolStripMenuItem != null) {
					_LadenToolStripMenuItem.Click -= LadenToolStripMenuItem_Click;
				}
				_LadenToolStripMenuItem = value;
				if (_LadenToolStripMenuItem != null) {
					_LadenToolStripMenuItem.Click += LadenToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripSeparator _ToolStripMenuItem2;
		internal virtual System.Windows.Forms.ToolStripSeparator ToolStripMenuItem2 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _ToolStripMenuItem2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _ToolStripMenuItem2 = value; }
		}
		private System.Windows.Forms.ToolStripMenuItem _SchließenToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem SchließenToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _SchließenToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_SchließenToolStripMenuItem != null) {
					_SchließenToolStripMenuItem.Click -= SchließenToolStripMenuItem_Click;
				}
				_SchließenToolStripMenuItem = value;
				if (_SchließenToolStripMenuItem != null) {
					_SchließenToolStripMenuItem.Click += SchließenToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripMenuItem _HilfeToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem HilfeToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _HilfeToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_HilfeToolStripMenuItem != null) {
					_HilfeToolStripMenuItem.Click -= HilfeToolStripMenuItem_Click;
				}
				_HilfeToolStripMenuItem = value;
				if (_HilfeToolStripMenuItem != null) {
					_HilfeToolStripMenuItem.Click += HilfeToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.ToolStripMenuItem _InfoToolStripMenuItem;
		internal virtual System.Windows.Forms.ToolStripMenuItem InfoToolStripMenuItem {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _InfoToolStripMenuItem; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_InfoToolStripMenuItem != null) {
					_InfoToolStripMenuItem.Click -= InfoToolStripMenuItem_Click;
				}
				_InfoToolStripMenuItem = value;
				if (_InfoToolStripMenuItem != null) {
					_InfoToolStripMenuItem.Click += InfoToolStripMenuItem_Click;
				}
			}
		}
		private System.Windows.Forms.GroupBox _GroupBox1;
		internal virtual System.Windows.Forms.GroupBox GroupBox1 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _GroupBox1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _GroupBox1 = value; }
		}
		private System.Windows.Forms.Label _Label1;
		internal virtual System.Windows.Forms.Label Label1 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Label1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Label1 = value; }
		}
		private System.Windows.Forms.NumericUpDown _EINSTlaune;
		internal virtual System.Windows.Forms.NumericUpDown EINSTlaune {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _EINSTlaune; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_EINSTlaune != null) {
					_EINSTlaune.ValueChanged -= EINSTlaune_ValueChanged;
				}
				_EINSTlaune = value;
				if (_EINSTlaune != null) {
					_EINSTlaune.ValueChanged += EINSTlaune_ValueChanged;
				}
			}
		}
		private System.Windows.Forms.ProgressBar _laune;
		internal virtual System.Windows.Forms.ProgressBar laune {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _laune; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _laune = value; }
		}
		private System.Windows.Forms.GroupBox _GroupBox2;
		internal virtual System.Windows.Forms.GroupBox GroupBox2 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _GroupBox2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _GroupBox2 = value; }
		}
		private System.Windows.Forms.Label _Label2;
		internal virtual System.Windows.Forms.Label Label2 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _Label2; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _Label2 = value; }
		}
		private System.Windows.Forms.NumericUpDown _EINSTgewicht;
		internal virtual System.Windows.Forms.NumericUpDown EINSTgewicht {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _EINSTgewicht; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_EINSTgewicht != null) {
					_EINSTgewicht.ValueChanged -= EINSTgewicht_ValueChanged;
				}
				_EINSTgewicht = value;
				if (_EINSTgewicht != null) {
					_EINSTgewicht.ValueChanged += EINSTgewicht_ValueChanged;
				}
			}
		}
		private System.Windows.Forms.ProgressBar _gewicht;
		internal virtual System.Windows.Forms.ProgressBar gewicht {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _gewicht; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _gewicht = value; }
		}
		private System.Windows.Forms.OpenFileDialog _OpenFileDialog1;
		internal virtual System.Windows.Forms.OpenFileDialog OpenFileDialog1 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _OpenFileDialog1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_OpenFileDialog1 != null) {
					_OpenFileDialog1.FileOk -= OpenFileDialog1_FileOk;
				}
				_OpenFileDialog1 = value;
				if (_OpenFileDialog1 != null) {
					_OpenFileDialog1.FileOk += OpenFileDialog1_FileOk;
				}
			}
		}
		private System.Windows.Forms.SaveFileDialog _SaveFileDialog1;
		internal virtual System.Windows.Forms.SaveFileDialog SaveFileDialog1 {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _SaveFileDialog1; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_SaveFileDialog1 != null) {
					_SaveFileDialog1.FileOk -= SaveFileDialog1_FileOk;
				}
				_SaveFileDialog1 = value;
				if (_SaveFileDialog1 != null) {
					_SaveFileDialog1.FileOk += SaveFileDialog1_FileOk;
				}
			}
		}
	}
}
