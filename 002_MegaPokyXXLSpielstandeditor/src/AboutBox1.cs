/*
 * Builds the dialog's controls, then titles it and labels it with the application's product name
 * and version.
 */
using System.Windows.Forms;

namespace MegaPoky_XXL_Spielstandeditor
{
	public partial class AboutBox1
	{
		[System.Diagnostics.DebuggerNonUserCode()]
		public AboutBox1()
		{
			InitializeComponent();
			this.Text = "Info über " + Application.ProductName;
			LabelProductName.Text = Application.ProductName + " " + Application.ProductVersion;
		}
	}

}
