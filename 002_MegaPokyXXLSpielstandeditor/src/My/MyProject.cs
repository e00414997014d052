namespace MegaPoky_XXL_Spielstandeditor.My
{
	// The default form instances that Visual Basic's My.Forms gives, for the one form that is called.
	internal static class MyProject
	{
		internal static class Forms
		{
			private static MegaPoky_XXL_Spielstandeditor.AboutBox1 _AboutBox1;
			public static MegaPoky_XXL_Spielstandeditor.AboutBox1 AboutBox1 {
				get {
					if (_AboutBox1 == null || _AboutBox1.IsDisposed) {
						_AboutBox1 = new MegaPoky_XXL_Spielstandeditor.AboutBox1();
					}
					return _AboutBox1;
				}
			}
		}
	}
}
