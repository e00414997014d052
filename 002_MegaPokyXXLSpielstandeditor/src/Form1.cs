/*
 * Edits a save file holding two numbers, mood and weight. Each NumericUpDown mirrors its value
 * into the matching progress bar through ValueChanged. The load and save menu items only open a
 * dialog, and the dialogs' FileOk handlers then read or write both values on VB file channel 1,
 * mood first and weight second. "Neu" resets both values to zero.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;
using System.ComponentModel;

namespace MegaPoky_XXL_Spielstandeditor
{
	public partial class Form1
	{
		/// <summary>
		/// Typed as object because FileSystem.Input fills it by reference with whatever it reads.
		/// </summary>
		private object datgew;
		private object datlau;

		[System.Diagnostics.DebuggerNonUserCode()]
		public Form1()
		{
			InitializeComponent();
		}

		private void HilfeToolStripMenuItem_Click(object sender, EventArgs e)
		{

		}

		private void DateiToolStripMenuItem_Click(object sender, EventArgs e)
		{

		}

		private void HilfeToolStripMenuItem1_Click(object sender, EventArgs e)
		{

		}

		private void EINSTlaune_ValueChanged(object sender, EventArgs e)
		{
			laune.Value = Convert.ToInt32(EINSTlaune.Value);
		}

		private void EINSTgewicht_ValueChanged(object sender, EventArgs e)
		{
			gewicht.Value = Convert.ToInt32(EINSTgewicht.Value);
		}

		private void LadenToolStripMenuItem_Click(object sender, EventArgs e)
		{
			OpenFileDialog1.Filter = "MegaPoky XXL Speicherungen (*.mpsav)|*.mpsav";
			OpenFileDialog1.ShowDialog();
		}

		private void OpenFileDialog1_FileOk(object sender, CancelEventArgs e)
		{
			// Channel 1 is also used by the save handler, so the finally block closes it even when
			// a read fails.
			FileSystem.FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input);
			try
			{
				// This order must match the order SaveFileDialog1_FileOk writes, mood then weight.
				FileSystem.Input(1, ref datlau);
				FileSystem.Input(1, ref datgew);
			}
			finally
			{
				FileSystem.FileClose(1);
			}

			// Setting Value raises ValueChanged, which updates the progress bars as well.
			EINSTlaune.Value = Conversions.ToDecimal(datlau);
			EINSTgewicht.Value = Conversions.ToDecimal(datgew);
		}

		private void NeuToolStripMenuItem_Click(object sender, EventArgs e)
		{
			// Setting zero raises ValueChanged, so both bars empty too.
			EINSTlaune.Value = 0m;
			EINSTgewicht.Value = 0m;
		}

		private void SpeichernToolStripMenuItem_Click(object sender, EventArgs e)
		{
			SaveFileDialog1.Filter = "MegaPoky XXL Speicherungen (*.mpsav)|*.mpsav";
			SaveFileDialog1.ShowDialog();
		}

		private void SaveFileDialog1_FileOk(object sender, System.ComponentModel.CancelEventArgs e)
		{
			FileSystem.FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output);
			FileSystem.Print(1, EINSTlaune.Value);
			FileSystem.Print(1, EINSTgewicht.Value);
			FileSystem.FileClose(1);
		}

		private void SchließenToolStripMenuItem_Click(object sender, EventArgs e)
		{
			ProjectData.EndApp();
		}

		private void InfoToolStripMenuItem_Click(object sender, EventArgs e)
		{
			Interaction.Beep();
			// ShowDialog is modal and blocks until the about box closes.
			MegaPoky_XXL_Spielstandeditor.My.MyProject.Forms.AboutBox1.ShowDialog();
		}
	}

}
