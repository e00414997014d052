<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.schlafen = New System.Windows.Forms.Button()
        Me.Essen = New System.Windows.Forms.Button()
        Me.Zähne = New System.Windows.Forms.Button()
        Me.Fernsehen = New System.Windows.Forms.Button()
        Me.radio = New System.Windows.Forms.Button()
        Me.Buch = New System.Windows.Forms.Button()
        Me.klo = New System.Windows.Forms.Button()
        Me.Schule = New System.Windows.Forms.Button()
        Me.schwänzen = New System.Windows.Forms.Button()
        Me.Computer = New System.Windows.Forms.Button()
        Me.fussball = New System.Windows.Forms.Button()
        Me.Zimmer = New System.Windows.Forms.Button()
        Me.putzen = New System.Windows.Forms.Button()
        Me.wandern = New System.Windows.Forms.Button()
        Me.Glühbirne = New System.Windows.Forms.Button()
        Me.waschen = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SpielToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheatOK = New System.Windows.Forms.Button()
        Me.CheatName = New System.Windows.Forms.TextBox()
        Me.opn = New System.Windows.Forms.OpenFileDialog()
        Me.sav = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'schlafen
        '
        Me.schlafen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schlafen.Location = New System.Drawing.Point(12, 27)
        Me.schlafen.Name = "schlafen"
        Me.schlafen.Size = New System.Drawing.Size(75, 75)
        Me.schlafen.TabIndex = 2
        Me.schlafen.Text = "Schlafen"
        Me.schlafen.UseVisualStyleBackColor = True
        '
        'Essen
        '
        Me.Essen.Location = New System.Drawing.Point(93, 27)
        Me.Essen.Name = "Essen"
        Me.Essen.Size = New System.Drawing.Size(75, 75)
        Me.Essen.TabIndex = 3
        Me.Essen.Text = "Essen"
        Me.Essen.UseVisualStyleBackColor = True
        '
        'Zähne
        '
        Me.Zähne.Location = New System.Drawing.Point(174, 27)
        Me.Zähne.Name = "Zähne"
        Me.Zähne.Size = New System.Drawing.Size(75, 75)
        Me.Zähne.TabIndex = 4
        Me.Zähne.Text = "Zähne putzen"
        Me.Zähne.UseVisualStyleBackColor = True
        '
        'Fernsehen
        '
        Me.Fernsehen.Location = New System.Drawing.Point(255, 27)
        Me.Fernsehen.Name = "Fernsehen"
        Me.Fernsehen.Size = New System.Drawing.Size(75, 75)
        Me.Fernsehen.TabIndex = 5
        Me.Fernsehen.Text = "Fernsehen"
        Me.Fernsehen.UseVisualStyleBackColor = True
        '
        'radio
        '
        Me.radio.Location = New System.Drawing.Point(255, 108)
        Me.radio.Name = "radio"
        Me.radio.Size = New System.Drawing.Size(75, 75)
        Me.radio.TabIndex = 6
        Me.radio.Text = "Radio hören"
        Me.radio.UseVisualStyleBackColor = True
        '
        'Buch
        '
        Me.Buch.Location = New System.Drawing.Point(174, 108)
        Me.Buch.Name = "Buch"
        Me.Buch.Size = New System.Drawing.Size(75, 75)
        Me.Buch.TabIndex = 7
        Me.Buch.Text = "Ein Buch lesen"
        Me.Buch.UseVisualStyleBackColor = True
        '
        'klo
        '
        Me.klo.Location = New System.Drawing.Point(93, 108)
        Me.klo.Name = "klo"
        Me.klo.Size = New System.Drawing.Size(75, 75)
        Me.klo.TabIndex = 8
        Me.klo.Text = "Aufs Klo gehen"
        Me.klo.UseVisualStyleBackColor = True
        '
        'Schule
        '
        Me.Schule.Location = New System.Drawing.Point(12, 108)
        Me.Schule.Name = "Schule"
        Me.Schule.Size = New System.Drawing.Size(75, 75)
        Me.Schule.TabIndex = 9
        Me.Schule.Text = "Zur Schule gehen"
        Me.Schule.UseVisualStyleBackColor = True
        '
        'schwänzen
        '
        Me.schwänzen.Location = New System.Drawing.Point(12, 189)
        Me.schwänzen.Name = "schwänzen"
        Me.schwänzen.Size = New System.Drawing.Size(75, 75)
        Me.schwänzen.TabIndex = 10
        Me.schwänzen.Text = "Schwänzen"
        Me.schwänzen.UseVisualStyleBackColor = True
        '
        'Computer
        '
        Me.Computer.Location = New System.Drawing.Point(93, 189)
        Me.Computer.Name = "Computer"
        Me.Computer.Size = New System.Drawing.Size(75, 75)
        Me.Computer.TabIndex = 11
        Me.Computer.Text = "Computer spielen"
        Me.Computer.UseVisualStyleBackColor = True
        '
        'fussball
        '
        Me.fussball.Location = New System.Drawing.Point(174, 189)
        Me.fussball.Name = "fussball"
        Me.fussball.Size = New System.Drawing.Size(75, 75)
        Me.fussball.TabIndex = 12
        Me.fussball.Text = "Fußball spielen"
        Me.fussball.UseVisualStyleBackColor = True
        '
        'Zimmer
        '
        Me.Zimmer.Location = New System.Drawing.Point(255, 189)
        Me.Zimmer.Name = "Zimmer"
        Me.Zimmer.Size = New System.Drawing.Size(75, 75)
        Me.Zimmer.TabIndex = 13
        Me.Zimmer.Text = "Zimmer aufräumen"
        Me.Zimmer.UseVisualStyleBackColor = True
        '
        'putzen
        '
        Me.putzen.Location = New System.Drawing.Point(12, 270)
        Me.putzen.Name = "putzen"
        Me.putzen.Size = New System.Drawing.Size(75, 75)
        Me.putzen.TabIndex = 14
        Me.putzen.Text = "Putzen"
        Me.putzen.UseVisualStyleBackColor = True
        '
        'wandern
        '
        Me.wandern.Location = New System.Drawing.Point(93, 270)
        Me.wandern.Name = "wandern"
        Me.wandern.Size = New System.Drawing.Size(75, 75)
        Me.wandern.TabIndex = 15
        Me.wandern.Text = "Wandern"
        Me.wandern.UseVisualStyleBackColor = True
        '
        'Glühbirne
        '
        Me.Glühbirne.Location = New System.Drawing.Point(174, 270)
        Me.Glühbirne.Name = "Glühbirne"
        Me.Glühbirne.Size = New System.Drawing.Size(75, 75)
        Me.Glühbirne.TabIndex = 16
        Me.Glühbirne.Text = "Glühbirne wechseln"
        Me.Glühbirne.UseVisualStyleBackColor = True
        '
        'waschen
        '
        Me.waschen.Location = New System.Drawing.Point(255, 270)
        Me.waschen.Name = "waschen"
        Me.waschen.Size = New System.Drawing.Size(75, 75)
        Me.waschen.TabIndex = 17
        Me.waschen.Text = "Waschen"
        Me.waschen.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.pokynormal
        Me.PictureBox2.Location = New System.Drawing.Point(341, 27)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(376, 376)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 380)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(318, 23)
        Me.ProgressBar1.TabIndex = 19
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(12, 435)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(318, 23)
        Me.ProgressBar2.TabIndex = 20
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Enabled = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(266, 354)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown1.TabIndex = 21
        Me.NumericUpDown1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown1.Visible = False
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Enabled = False
        Me.NumericUpDown2.Location = New System.Drawing.Point(266, 409)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown2.TabIndex = 22
        Me.NumericUpDown2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 356)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Laune:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 411)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Gewicht:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DodgerBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpielToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(729, 24)
        Me.MenuStrip1.TabIndex = 25
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SpielToolStripMenuItem
        '
        Me.SpielToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ToolStripMenuItem1, Me.SpeichernToolStripMenuItem, Me.LadenToolStripMenuItem, Me.ToolStripMenuItem2, Me.BeendenToolStripMenuItem})
        Me.SpielToolStripMenuItem.Name = "SpielToolStripMenuItem"
        Me.SpielToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.SpielToolStripMenuItem.Text = "Spiel"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LadenToolStripMenuItem.Text = "Laden"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(149, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'CheatOK
        '
        Me.CheatOK.Location = New System.Drawing.Point(615, 422)
        Me.CheatOK.Name = "CheatOK"
        Me.CheatOK.Size = New System.Drawing.Size(75, 23)
        Me.CheatOK.TabIndex = 26
        Me.CheatOK.Text = "OK!"
        Me.CheatOK.UseVisualStyleBackColor = True
        '
        'CheatName
        '
        Me.CheatName.Location = New System.Drawing.Point(509, 424)
        Me.CheatName.Name = "CheatName"
        Me.CheatName.Size = New System.Drawing.Size(100, 20)
        Me.CheatName.TabIndex = 27
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(729, 475)
        Me.Controls.Add(Me.CheatName)
        Me.Controls.Add(Me.CheatOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.waschen)
        Me.Controls.Add(Me.Glühbirne)
        Me.Controls.Add(Me.wandern)
        Me.Controls.Add(Me.putzen)
        Me.Controls.Add(Me.Zimmer)
        Me.Controls.Add(Me.fussball)
        Me.Controls.Add(Me.Computer)
        Me.Controls.Add(Me.schwänzen)
        Me.Controls.Add(Me.Schule)
        Me.Controls.Add(Me.klo)
        Me.Controls.Add(Me.Buch)
        Me.Controls.Add(Me.radio)
        Me.Controls.Add(Me.Fernsehen)
        Me.Controls.Add(Me.Zähne)
        Me.Controls.Add(Me.Essen)
        Me.Controls.Add(Me.schlafen)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "MegaPoky XXL"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents schlafen As System.Windows.Forms.Button
    Friend WithEvents Essen As System.Windows.Forms.Button
    Friend WithEvents Zähne As System.Windows.Forms.Button
    Friend WithEvents Fernsehen As System.Windows.Forms.Button
    Friend WithEvents radio As System.Windows.Forms.Button
    Friend WithEvents Buch As System.Windows.Forms.Button
    Friend WithEvents klo As System.Windows.Forms.Button
    Friend WithEvents Schule As System.Windows.Forms.Button
    Friend WithEvents schwänzen As System.Windows.Forms.Button
    Friend WithEvents Computer As System.Windows.Forms.Button
    Friend WithEvents fussball As System.Windows.Forms.Button
    Friend WithEvents Zimmer As System.Windows.Forms.Button
    Friend WithEvents putzen As System.Windows.Forms.Button
    Friend WithEvents wandern As System.Windows.Forms.Button
    Friend WithEvents Glühbirne As System.Windows.Forms.Button
    Friend WithEvents waschen As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SpielToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheatOK As System.Windows.Forms.Button
    Friend WithEvents CheatName As System.Windows.Forms.TextBox
    Friend WithEvents opn As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sav As System.Windows.Forms.SaveFileDialog

End Class
