''' <summary>
''' Radio buttons pick a cheat kind. Each CheckedChanged handler enables only the matching group box
''' and stores a two-letter code in resultat. Button1 and the Speichern menu item then write that
''' code to the file named in CheatName, followed by NumericUpDown1's value for "LÄ",
''' NumericUpDown2's value for "GÄ", and nothing more for "EX". Until a radio button's handler has
''' run, resultat is Nothing, so saving writes no file and shows no message.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Both save handlers compare this code with exact literals, so adding a new code needs a
    ''' branch in each of them.
    ''' </summary>
    Private resultat As String
    Private Sub Laune_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Laune.CheckedChanged
        grpLaune.Enabled = True
        grpGewicht.Enabled = False
        resultat = "LÄ"
    End Sub

    Private Sub Gewicht_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gewicht.CheckedChanged
        grpLaune.Enabled = False
        grpGewicht.Enabled = True
        resultat = "GÄ"
    End Sub

    Private Sub Beenden_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Beenden.CheckedChanged
        grpLaune.Enabled = False
        grpGewicht.Enabled = False
        resultat = "EX"
    End Sub

    ''' <summary>
    ''' Keep in step with SpeichernToolStripMenuItem_Click. OpenMode.Output replaces an existing
    ''' file. An empty or invalid name makes FileOpen throw, and a message says the file was not saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If resultat = "LÄ" Then
                ' Print writes no line ending, so the code and the number run together on one
                ' line. Only one branch can match, because resultat holds one code at a time.
                FileOpen(1, CheatName.Text, OpenMode.Output)
                Print(1, resultat)
                Print(1, NumericUpDown1.Value)
                FileClose(1)
            End If
            If resultat = "GÄ" Then
                FileOpen(1, CheatName.Text, OpenMode.Output)
                Print(1, resultat)
                Print(1, NumericUpDown2.Value)
                FileClose(1)
            End If
            If resultat = "EX" Then
                FileOpen(1, CheatName.Text, OpenMode.Output)
                Print(1, resultat)
                FileClose(1)
            End If
        Catch ex As Exception
            ' Only failures inside the Try, such as FileOpen rejecting the name, reach this
            ' message.
            MsgBox("Die Cheatdatei konnte nicht gespeichert werden: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Try
            If resultat = "LÄ" Then
                FileOpen(1, CheatName.Text, OpenMode.Output)
                Print(1, resultat)
                Print(1, NumericUpDown1.Value)
                FileClose(1)
            End If
            If resultat = "GÄ" Then
                FileOpen(1, CheatName.Text, OpenMode.Output)
                Print(1, resultat)
                Print(1, NumericUpDown2.Value)
                FileClose(1)
            End If
            If resultat = "EX" Then
                FileOpen(1, CheatName.Text, OpenMode.Output)
                Print(1, resultat)
                FileClose(1)
            End If
        Catch ex As Exception
            MsgBox("Die Cheatdatei konnte nicht gespeichert werden: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' End stops the process at once, without the form's normal closing events.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' ShowDialog blocks this form until the about box closes.
        My.Forms.AboutBox1.ShowDialog()
    End Sub
End Class
