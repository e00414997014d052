/*
 * Drives the editor's main form directly with xUnit tests. Each test shows a fresh Form1, changes
 * its number boxes or clicks its menu items, and then checks the mood and weight values. File
 * dialogs are never shown: ChooseFile sets the file name and raises the dialog's OK event itself.
 * Parallel runs are disabled, which keeps other tests' forms out of Application.OpenForms.
 */
using System;
using System.ComponentModel;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace MegaPoky_XXL_Spielstandeditor.Tests
{
	public class Form1Tests
	{
		// The main form as Program.Main creates it, shown.
		private static Form1 Start()
		{
			var editor = new Form1();
			editor.Show();
			return editor;
		}

		/// <summary>
		/// Puts EINSTlaune, laune, EINSTgewicht and gewicht into one string, such as "30 30 70 70",
		/// so one assertion checks all four.
		/// </summary>
		private static string MoodAndWeight(Form1 editor)
		{
			return $"{editor.EINSTlaune.Value} {editor.laune.Value} {editor.EINSTgewicht.Value} {editor.gewicht.Value}";
		}

		// What the dialog's OK does once the user has chosen the file.
		private static void ChooseFile(FileDialog dialog, string fileName)
		{
			dialog.FileName = fileName;
			// OnFileOk is protected, so reflection calls it with an uncancelled CancelEventArgs
			// and raises FileOk as a confirmed dialog would.
			typeof(FileDialog).GetMethod("OnFileOk", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(dialog, new object[] { new CancelEventArgs() });
		}

		[Fact]
		public void StartOpensTheMainWindow()
		{
			using (var editor = Start()) {
				Assert.True(editor.Visible);
				Assert.Equal("MegaPoky XXL Spielstandeditor", editor.Text);
			}
		}

		[Fact]
		public void NumberBoxesMoveTheirBars()
		{
			using (var editor = Start()) {
				editor.EINSTlaune.Value = 30;
				editor.EINSTgewicht.Value = 70;
				Assert.Equal("30 30 70 70", MoodAndWeight(editor));
			}
		}

		[Fact]
		public void NeuSetsBothTo0()
		{
			using (var editor = Start()) {
				editor.EINSTlaune.Value = 30;
				editor.EINSTgewicht.Value = 70;
				editor.NeuToolStripMenuItem.PerformClick();
				Assert.Equal("0 0 0 0", MoodAndWeight(editor));
			}
		}

		[Fact]
		public void LadenReadsWhatSpeichernWrote()
		{
			using (var editor = Start()) {
				// A random name keeps each run off earlier files.
				string save = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() + ".mpsav");
				editor.EINSTlaune.Value = 30;
				editor.EINSTgewicht.Value = 70;
				ChooseFile(editor.SaveFileDialog1, save);
				// Neu clears the values between saving and loading, so 30 and 70 can only come
				// back from the file.
				editor.NeuToolStripMenuItem.PerformClick();
				ChooseFile(editor.OpenFileDialog1, save);
				Assert.Equal("30 30 70 70", MoodAndWeight(editor));
			}
		}

		[Fact]
		public void InfoOpensTheAboutDialogAndOkClosesIt()
		{
			using (var editor = Start()) {
				Form dialog = null;
				// The timer ticks on the UI thread every 100 ms, so it can reach the dialog while
				// the Info click is still running.
				using (var timer = new Timer { Interval = 100 }) {
					timer.Tick += (sender, e) => {
						foreach (Form form in Application.OpenForms) {
							// Any visible form other than the editor counts as the dialog.
							if (form != editor && form.Visible) dialog = form;
						}
						if (dialog == null) return;
						timer.Stop();
						// AcceptButton is the about box's OKButton, whose DialogResult of OK
						// closes the dialog.
						dialog.AcceptButton.PerformClick();
					};
					timer.Start();
					editor.InfoToolStripMenuItem.PerformClick();
				}
				Assert.IsType<AboutBox1>(dialog);
				Assert.StartsWith("Info über", dialog.Text);
				Assert.False(dialog.Visible);
			}
		}
	}
}
