''' <summary>
''' Keeps two counters in NumericUpDown1 and NumericUpDown2, shows them in two progress bars, and
''' lets each button raise or lower them by a fixed step. The button handlers only write a control's
''' Value; the ValueChanged handlers then copy it to the matching bar and, for the first counter,
''' swap the picture. Each step is guarded so that a counter starting within 0 to 100 stays within 0
''' to 100. The menu resets both counters to 50 and saves or loads them, and a cheat file can set
''' either counter or end the program. Three handlers use file number 1, which relies on each of
''' them closing it when done.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Declared without a type, so each is Object: Input stores whatever it reads, and assigning
    ''' one to a Value converts it at run time, where text that is not a number fails. cheatart and
    ''' neulg serve the cheat file, lau and gew the saved file.
    ''' </summary>
    Dim cheatart, neulg, gew, lau

    ''' <summary>
    ''' Lowers the first counter by 5 and the second by 10; the guards skip any step that would go
    ''' below 0, so 4 stays 4 while 5 becomes 0.
    ''' </summary>
    Private Sub putzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles putzen.Click
        If NumericUpDown1.Value > 4 Then
            NumericUpDown1.Value = NumericUpDown1.Value - 5
        End If

        If NumericUpDown2.Value > 9 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 10
        End If

    End Sub
    ''' <summary>
    ''' Runs on every change of the first counter, whether it comes from a button, the menu, a cheat
    ''' or a loaded file. It copies the value to ProgressBar1, then picks an image: below 50 the
    ''' unhappy one, 50 through 60 the normal one, above 60 the happy one, so 60 gives normal and 61
    ''' gives happy. A fresh image is loaded on each change, even within the same range.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Kept so the replaced image can be disposed once the new one is in place.
        Dim altesBild = PictureBox2.Image
        ProgressBar1.Value = NumericUpDown1.Value
        If NumericUpDown1.Value < 50 Then
            PictureBox2.Image = Image.FromFile("pokyunhappy.png")
        Else
            ' The checks for 50 through 60 all load the same picture and so act as one range; a
            ' value between two of these whole numbers matches no branch, keeps the old image, and
            ' the check at the end then leaves it alone.
            If NumericUpDown1.Value = 50 Then
                PictureBox2.Image = Image.FromFile("pokynormal.png")
            Else
                If NumericUpDown1.Value = 51 Then
                    PictureBox2.Image = Image.FromFile("pokynormal.png")
                Else
                    If NumericUpDown1.Value = 52 Then
                        PictureBox2.Image = Image.FromFile("pokynormal.png")
                    Else
                        If NumericUpDown1.Value = 53 Then
                            PictureBox2.Image = Image.FromFile("pokynormal.png")
                        Else
                            If NumericUpDown1.Value = 54 Then
                                PictureBox2.Image = Image.FromFile("pokynormal.png")
                            Else
                                If NumericUpDown1.Value = 55 Then
                                    PictureBox2.Image = Image.FromFile("pokynormal.png")
                                Else
                                    If NumericUpDown1.Value = 56 Then
                                        PictureBox2.Image = Image.FromFile("pokynormal.png")
                                    Else
                                        If NumericUpDown1.Value = 57 Then
                                            PictureBox2.Image = Image.FromFile("pokynormal.png")
                                        Else
                                            If NumericUpDown1.Value = 58 Then
                                                PictureBox2.Image = Image.FromFile("pokynormal.png")
                                            Else
                                                If NumericUpDown1.Value = 59 Then
                                                    PictureBox2.Image = Image.FromFile("pokynormal.png")
                                                Else
                                                    If NumericUpDown1.Value = 60 Then
                                                        PictureBox2.Image = Image.FromFile("pokynormal.png")
                                                    Else
                                                        If NumericUpDown1.Value > 60 Then
                                                            PictureBox2.Image = Image.FromFile("pokyhappy.png")
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The picture that was replaced is released, so it holds no handle or file.
        If altesBild IsNot PictureBox2.Image Then altesBild.Dispose()
    End Sub

    ''' <summary>
    ''' The second counter only drives ProgressBar2 and has no picture.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ProgressBar2.Value = NumericUpDown2.Value
    End Sub

    ''' <summary>
    ''' Adds 2 only below 99, so 98 reaches 100 while 99 and 100 stay as they are.
    ''' </summary>
    Private Sub schlafen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schlafen.Click
        If NumericUpDown1.Value < 99 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 2
        End If
    End Sub

    ''' <summary>
    ''' Same step as the first part of putzen: minus 5, skipped at 4 or less.
    ''' </summary>
    Private Sub Schule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schule.Click
        If NumericUpDown1.Value > 4 Then
            NumericUpDown1.Value = NumericUpDown1.Value - 5
        End If
    End Sub

    ''' <summary>
    ''' Both counters go to 50, which selects the normal picture; a counter already at 50 raises no
    ''' ValueChanged, so its bar and picture stay unchanged.
    ''' </summary>
    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click

        NumericUpDown1.Value = 50
        NumericUpDown2.Value = 50
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripTextBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Reads a file whose path is typed into CheatName: first a code, then, for LÄ or GÄ, a value
    ''' for the first or second counter. A failure while opening, reading or setting the value, such
    ''' as a value outside the control's range, ends up in the message box.
    ''' </summary>
    Private Sub CheatOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheatOK.Click
        Try
            FileOpen(1, CheatName.Text, OpenMode.Input)


            Input(1, cheatart)

            ' EX closes the file before calling ende, which stops the program at once.
            If cheatart = "EX" Then
                FileClose(1)
                ende()

            End If


            If cheatart = "LÄ" Then
                Input(1, neulg)
                ' neulg is converted to Decimal here; a value outside the control's range throws
                ' and is reported by the Catch.
                NumericUpDown1.Value = neulg
                FileClose(1)
            End If


            If cheatart = "GÄ" Then

                Input(1, neulg)
                NumericUpDown2.Value = neulg
                FileClose(1)
            End If

        Catch ex As Exception
            MsgBox("Der Cheat konnte nicht geladen werden: " & ex.Message, MsgBoxStyle.Critical)
        Finally
            ' An unknown code, or a failed Input, leaves file number 1 open otherwise.
            FileClose(1)
        End Try
    End Sub
    ''' <summary>
    ''' End stops the process at once, without the usual closing of the form.
    ''' </summary>
    Private Sub ende()
        End
    End Sub
    ''' <summary>
    ''' Adds 5 to both; the bound below 96 lets 95 reach 100 and keeps 96 or more unchanged.
    ''' </summary>
    Private Sub Computer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Computer.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

        If NumericUpDown2.Value < 96 Then
            NumericUpDown2.Value = NumericUpDown2.Value + 5
        End If
    End Sub
    ''' <summary>
    ''' Each bound matches its step, so 97 plus 3 gives 100 while 98 is skipped.
    ''' </summary>
    Private Sub Essen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Essen.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

        If NumericUpDown2.Value < 98 Then
            NumericUpDown2.Value = NumericUpDown2.Value + 3
        End If
    End Sub

    ''' <summary>
    ''' The second guard, above 2, pairs with a step of 3, so 3 falls to 0 and 2 stays.
    ''' </summary>
    Private Sub Zähne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zähne.Click
        If NumericUpDown1.Value > 2 Then
            NumericUpDown1.Value = NumericUpDown1.Value - 2
        End If

        If NumericUpDown2.Value > 2 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 3
        End If
    End Sub

    Private Sub Fernsehen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fernsehen.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

    End Sub

    ''' <summary>
    ''' The second guard, above 3, pairs with a step of 4, so 4 falls to 0.
    ''' </summary>
    Private Sub klo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klo.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

        If NumericUpDown2.Value > 3 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 4
        End If

    End Sub

    Private Sub Buch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buch.Click
        If NumericUpDown1.Value > 9 Then
            NumericUpDown1.Value = NumericUpDown1.Value - 10
        End If

        If NumericUpDown2.Value > 8 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 9
        End If

    End Sub

    Private Sub radio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

        If NumericUpDown2.Value < 100 Then
            NumericUpDown2.Value = NumericUpDown2.Value + 1
        End If
    End Sub

    ''' <summary>
    ''' A step of 10 needs a value below 91, so 90 becomes 100.
    ''' </summary>
    Private Sub schwänzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles schwänzen.Click
        If NumericUpDown1.Value < 91 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 10
        End If

        If NumericUpDown2.Value < 100 Then
            NumericUpDown2.Value = NumericUpDown2.Value + 1
        End If
    End Sub

    Private Sub fussball_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fussball.Click

        If NumericUpDown1.Value > 9 Then
            NumericUpDown1.Value = NumericUpDown1.Value - 10
        End If

        If NumericUpDown2.Value > 4 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 5
        End If

    End Sub

    Private Sub Zimmer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zimmer.Click
        If NumericUpDown1.Value > 4 Then
            NumericUpDown1.Value = NumericUpDown1.Value - 5
        End If

        If NumericUpDown2.Value > 1 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 2
        End If
    End Sub

    Private Sub wandern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wandern.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

        If NumericUpDown2.Value > 2 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 3
        End If

    End Sub

    ''' <summary>
    ''' Shows the message, then resets both counters to 50 just as the Neu menu item does.
    ''' </summary>
    Private Sub Glühbirne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Glühbirne.Click
        MsgBox("Poky ist wegen eines Stromstoßes gestorben.", MsgBoxStyle.Critical)
        NumericUpDown1.Value = 50
        NumericUpDown2.Value = 50
    End Sub

    Private Sub waschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles waschen.Click
        If NumericUpDown1.Value < 96 Then
            NumericUpDown1.Value = NumericUpDown1.Value + 5
        End If

        If NumericUpDown2.Value > 7 Then
            NumericUpDown2.Value = NumericUpDown2.Value - 8
        End If
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' Only sets the filter and shows the dialog; the writing happens in sav_FileOk once a file is
    ''' confirmed.
    ''' </summary>
    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        sav.Filter = "MegaPoky XXL Speicherungen (*.mpsav)|*.mpsav"
        sav.ShowDialog()

    End Sub

    Private Sub LadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadenToolStripMenuItem.Click
        opn.Filter = "MegaPoky XXL Speicherungen (*.mpsav)|*.mpsav"
        opn.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes the first counter, then the second; opn_FileOk reads them back in this order into lau
    ''' and gew, so both sides must change together.
    ''' </summary>
    Private Sub sav_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sav.FileOk
        FileOpen(1, sav.FileName, OpenMode.Output)
        Print(1, NumericUpDown1.Value)
        Print(1, NumericUpDown2.Value)
        FileClose(1)
    End Sub

    Private Sub opn_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles opn.FileOk
        ' FileOpen sits outside the Try, so an open that fails never reaches FileClose.
        FileOpen(1, opn.FileName, OpenMode.Input)
        Try
            Input(1, lau)
            Input(1, gew)
        Finally
            FileClose(1)
        End Try

        ' The values are applied only after the file is closed, so a value that fails to convert
        ' or is out of range still leaves file number 1 free for the next use.
        NumericUpDown1.Value = lau
        NumericUpDown2.Value = gew

    End Sub
End Class
