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

		private static string MoodAndWeight(Form1 editor)
		{
			return $"{editor.EINSTlaune.Value} {editor.laune.Value} {editor.EINSTgewicht.Value} {editor.gewicht.Value}";
		}

		// What the dialog's OK does once the user has chosen the file.
		private static void ChooseFile(FileDialog dialog, string fileName)
		{
			dialog.FileName = fileName;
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
	}
}
