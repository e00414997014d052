''' <summary>
''' Checks the cheat editor through its own controls. Each test starts a fresh main form with
''' StartEditor inside Using, so the form is disposed afterwards. Buttons and menu items are clicked
''' with PerformClick, and the tests assert on window text, enabled groups and the text of the cheat
''' file written. Modal forms are closed by CloseDialog, and a returned form shows that a dialog
''' appeared.
''' </summary>
Public Class CheatEditorTests

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Using editor = StartEditor()
            Assert.True(editor.Visible)
            Assert.Equal("MegaPoky XXL CheatEditor", editor.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnEffectEnablesOnlyItsAmount()
        Using editor = StartEditor()
            editor.Laune.PerformClick()
            ' Both enabled states are joined into one string, so a failure shows the pair;
            ' choosing Laune enables only the mood amount.
            Assert.Equal("True False", $"{editor.grpLaune.Enabled} {editor.grpGewicht.Enabled}")
            editor.Gewicht.PerformClick()
            Assert.Equal("False True", $"{editor.grpLaune.Enabled} {editor.grpGewicht.Enabled}")
            editor.Beenden.PerformClick()
            ' Choosing Beenden has no amount, so both groups are disabled.
            Assert.Equal("False False", $"{editor.grpLaune.Enabled} {editor.grpGewicht.Enabled}")
        End Using
    End Sub

    ''' <summary>OK and Datei > Speichern write the same cheat file.</summary>
    <Theory>
    <InlineData("OK")>
    <InlineData("Speichern")>
    Public Sub SavingWritesTheChosenCheat(how As String)
        Using editor = StartEditor()
            Dim save As Action = AddressOf editor.Button1.PerformClick
            ' The theory runs the same steps once through the OK button and once through the
            ' Speichern menu item, chosen by the how argument.
            If how = "Speichern" Then save = AddressOf editor.SpeichernToolStripMenuItem.PerformClick
            Dim cheat = NewFileName()
            editor.CheatName.Text = cheat
            editor.NumericUpDown1.Value = 30
            editor.NumericUpDown2.Value = 70

            save()
            ' The name is a fresh temp path, so a file existing here could only come from this
            ' save.
            Assert.False(File.Exists(cheat), "nothing is written with no effect chosen")
            editor.Laune.PerformClick()
            save()
            ' The file holds the effect code, a space, the amount and a trailing space, so Laune
            ' with NumericUpDown1 at 30 gives "LÄ 30 ".
            Assert.Equal("LÄ 30 ", File.ReadAllText(cheat))
            editor.Gewicht.PerformClick()
            save()
            ' Gewicht takes its amount from NumericUpDown2, here 70, and each save replaces the
            ' whole file.
            Assert.Equal("GÄ 70 ", File.ReadAllText(cheat))
            editor.Beenden.PerformClick()
            save()
            ' Beenden writes only its code, with no amount and no trailing space.
            Assert.Equal("EX", File.ReadAllText(cheat))

            ' With no name, a message says that nothing was saved.
            editor.CheatName.Text = ""
            ' A non-null result means a modal form was found and closed while saving.
            Assert.NotNull(CloseDialog(editor, save))
        End Using
    End Sub

    <Fact>
    Public Sub InfoOpensTheAboutDialogAndOkClosesIt()
        Using editor = StartEditor()
            ' Info shows the about box modally, and CloseDialog clicks its AcceptButton or closes
            ' it.
            Dim dialog = CloseDialog(editor, AddressOf editor.InfoToolStripMenuItem.PerformClick)
            Assert.IsType(Of MegaPoky_XXL_CheatEditor.AboutBox1)(dialog)
            ' The "Info über" title comes from AboutBox1's Load.
            Assert.StartsWith("Info über", dialog.Text)
            Assert.False(dialog.Visible)
        End Using
    End Sub
End Class
