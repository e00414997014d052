namespace MegaPoky_XXL_Spielstandeditor
{
	[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class AboutBox1 : System.Windows.Forms.Form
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

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			LabelProductName = new System.Windows.Forms.Label();
			OKButton = new System.Windows.Forms.Button();
			SuspendLayout();
			//
			//LabelProductName
			//
			LabelProductName.AutoSize = true;
			LabelProductName.Location = new System.Drawing.Point(12, 15);
			LabelProductName.Name = "LabelProductName";
			LabelProductName.TabIndex = 0;
			//
			//OKButton
			//
			OKButton.DialogResult = System.Windows.Forms.DialogResult.OK;
			OKButton.Location = new System.Drawing.Point(197, 50);
			OKButton.Name = "OKButton";
			OKButton.Size = new System.Drawing.Size(75, 23);
			OKButton.TabIndex = 1;
			OKButton.Text = "OK";
			//
			//AboutBox1
			//
			this.AcceptButton = OKButton;
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(284, 85);
			this.Controls.Add(OKButton);
			this.Controls.Add(LabelProductName);
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "AboutBox1";
			this.ShowInTaskbar = false;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			ResumeLayout(false);
			PerformLayout();
		}
		private System.Windows.Forms.Label _LabelProductName;
		internal virtual System.Windows.Forms.Label LabelProductName {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _LabelProductName; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _LabelProductName = value; }
		}
		private System.Windows.Forms.Button _OKButton;
		internal virtual System.Windows.Forms.Button OKButton {
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _OKButton; }
			[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set { _OKButton = value; }
		}
	}
}
