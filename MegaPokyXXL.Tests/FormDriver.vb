<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs as their users do: the start, a file dialog's OK and the closing of a
''' modal dialog.
''' </summary>
Friend Module FormDriver

    ''' <summary>
    ''' Creates the main form as the program's start does, through My.Application's
    ''' OnCreateMainForm, and shows it.
    ''' </summary>
    Friend Function Start(application As WindowsFormsApplicationBase) As Form
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(application, Nothing)
        Dim form As Form = application.ApplicationContext.MainForm
        form.Show()
        Return form
    End Function

    Friend Function StartEditor() As MegaPoky_XXL_CheatEditor.Main
        Return Start(New MegaPoky_XXL_CheatEditor.My.MyApplication())
    End Function

    ''' <summary>
    ''' Starts the game in a folder of its own, whose mood pictures pokyunhappy.png, pokynormal.png
    ''' and pokyhappy.png are 1, 2 and 3 pixels wide.
    ''' </summary>
    Friend Function StartGame() As MegaPoky_XXL_Update_1.Form1
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim names = {"pokyunhappy", "pokynormal", "pokyhappy"}
        For width = 1 To 3
            Using picture As New Bitmap(width, 1)
                picture.Save(Path.Combine(folder, names(width - 1) & ".png"), Imaging.ImageFormat.Png)
            End Using
        Next
        Environment.CurrentDirectory = folder
        Return Start(New MegaPoky_XXL_Update_1.My.MyApplication())
    End Function

    Friend Function NewFileName() As String
        Return Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    End Function

    ''' <summary>What the dialog's OK does once the user has chosen the file.</summary>
    Friend Sub ChooseFile(dialog As FileDialog, fileName As String)
        dialog.FileName = fileName
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dialog, {New CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal dialog, closes that dialog from a timer with its
    ''' AcceptButton, or else with Close, and returns it.
    ''' </summary>
    Friend Function CloseDialog(owner As Form, open As Action) As Form
        Dim dialog As Form = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each form As Form In Application.OpenForms
                        If form IsNot owner AndAlso form.Visible Then dialog = form
                    Next
                    If dialog Is Nothing Then Return
                    timer.Stop()
                    If dialog.AcceptButton IsNot Nothing Then dialog.AcceptButton.PerformClick() Else dialog.Close()
                End Sub
            timer.Start()
            open()
        End Using
        Return dialog
    End Function
End Module
