/*
 * Starts the editor by running its main form on a single-threaded message loop.
 */
using System;
using System.Windows.Forms;

namespace MegaPoky_XXL_Spielstandeditor
{
	static class Program
	{
		[STAThread]
		static void Main()
		{
			Application.Run(new Form1());
		}
	}
}
