Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MegaPoky_XXL_CheatEditor.Main
        End Sub
    End Class
End Namespace
