Public Class CheatEditorTests

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Using editor = StartEditor()
            Assert.True(editor.Visible)
            Assert.Equal("MegaPoky XXL CheatEditor", editor.Text)
        End Using
    End Sub
End Class
