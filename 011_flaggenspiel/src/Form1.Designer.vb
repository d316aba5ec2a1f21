<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Vorschau = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_Ende = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_An = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_Aus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInformationen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_allgemein = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_Anleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic9 = New System.Windows.Forms.PictureBox()
        Me.Pic10 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.Pic11 = New System.Windows.Forms.PictureBox()
        Me.Pic12 = New System.Windows.Forms.PictureBox()
        Me.Pic13 = New System.Windows.Forms.PictureBox()
        Me.Pic14 = New System.Windows.Forms.PictureBox()
        Me.Pic15 = New System.Windows.Forms.PictureBox()
        Me.CmdVorschau = New System.Windows.Forms.Button()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.CmdAnleitung = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblVersuch = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuSound, Me.MnuInformationen})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(570, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_Vorschau, Me.ToolStripSeparator1, Me.MnuSpiel_neu, Me.MnuSpiel_Ende})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(52, 21)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpiel_Vorschau
        '
        Me.MnuSpiel_Vorschau.Name = "MnuSpiel_Vorschau"
        Me.MnuSpiel_Vorschau.Size = New System.Drawing.Size(168, 22)
        Me.MnuSpiel_Vorschau.Text = "&Vorschau"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(165, 6)
        '
        'MnuSpiel_neu
        '
        Me.MnuSpiel_neu.Name = "MnuSpiel_neu"
        Me.MnuSpiel_neu.Size = New System.Drawing.Size(168, 22)
        Me.MnuSpiel_neu.Text = "&Neues Spiel"
        '
        'MnuSpiel_Ende
        '
        Me.MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        Me.MnuSpiel_Ende.Size = New System.Drawing.Size(168, 22)
        Me.MnuSpiel_Ende.Text = "Spiel b&eenden"
        '
        'MnuSound
        '
        Me.MnuSound.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSound_An, Me.MnuSound_Aus})
        Me.MnuSound.Name = "MnuSound"
        Me.MnuSound.Size = New System.Drawing.Size(62, 21)
        Me.MnuSound.Text = "&Sound"
        '
        'MnuSound_An
        '
        Me.MnuSound_An.Checked = True
        Me.MnuSound_An.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuSound_An.Name = "MnuSound_An"
        Me.MnuSound_An.Size = New System.Drawing.Size(146, 22)
        Me.MnuSound_An.Text = "Sound &an"
        '
        'MnuSound_Aus
        '
        Me.MnuSound_Aus.Name = "MnuSound_Aus"
        Me.MnuSound_Aus.Size = New System.Drawing.Size(146, 22)
        Me.MnuSound_Aus.Text = "S&ound aus"
        '
        'MnuInformationen
        '
        Me.MnuInformationen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_allgemein, Me.ToolStripSeparator2, Me.MnuInfo_Anleitung})
        Me.MnuInformationen.Name = "MnuInformationen"
        Me.MnuInformationen.Size = New System.Drawing.Size(108, 21)
        Me.MnuInformationen.Text = "&Informationen"
        '
        'MnuInfo_allgemein
        '
        Me.MnuInfo_allgemein.Name = "MnuInfo_allgemein"
        Me.MnuInfo_allgemein.Size = New System.Drawing.Size(166, 22)
        Me.MnuInfo_allgemein.Text = "A&llgemeines"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(163, 6)
        '
        'MnuInfo_Anleitung
        '
        Me.MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        Me.MnuInfo_Anleitung.Size = New System.Drawing.Size(166, 22)
        Me.MnuInfo_Anleitung.Text = "Spielanlei&tung"
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources.uni
        Me.Pic0.Location = New System.Drawing.Point(12, 37)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(130, 90)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 1
        Me.Pic0.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = My.Resources.Resources.uni
        Me.Pic1.Location = New System.Drawing.Point(148, 37)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(130, 90)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 2
        Me.Pic1.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = My.Resources.Resources.uni
        Me.Pic2.Location = New System.Drawing.Point(284, 37)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(130, 90)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 3
        Me.Pic2.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Image = My.Resources.Resources.uni
        Me.Pic3.Location = New System.Drawing.Point(420, 37)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(130, 90)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 4
        Me.Pic3.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Image = My.Resources.Resources.uni
        Me.Pic4.Location = New System.Drawing.Point(12, 133)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(130, 90)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 5
        Me.Pic4.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Image = My.Resources.Resources.uni
        Me.Pic5.Location = New System.Drawing.Point(148, 133)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(130, 90)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 6
        Me.Pic5.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Image = My.Resources.Resources.uni
        Me.Pic6.Location = New System.Drawing.Point(284, 133)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(130, 90)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 7
        Me.Pic6.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.Image = My.Resources.Resources.uni
        Me.Pic7.Location = New System.Drawing.Point(420, 133)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(130, 90)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic7.TabIndex = 8
        Me.Pic7.TabStop = False
        '
        'Pic9
        '
        Me.Pic9.Image = My.Resources.Resources.uni
        Me.Pic9.Location = New System.Drawing.Point(148, 229)
        Me.Pic9.Name = "Pic9"
        Me.Pic9.Size = New System.Drawing.Size(130, 90)
        Me.Pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic9.TabIndex = 9
        Me.Pic9.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.Image = My.Resources.Resources.uni
        Me.Pic10.Location = New System.Drawing.Point(284, 229)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(130, 90)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 10
        Me.Pic10.TabStop = False
        '
        'Pic8
        '
        Me.Pic8.Image = My.Resources.Resources.uni
        Me.Pic8.Location = New System.Drawing.Point(12, 229)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(130, 90)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic8.TabIndex = 11
        Me.Pic8.TabStop = False
        '
        'Pic11
        '
        Me.Pic11.Image = My.Resources.Resources.uni
        Me.Pic11.Location = New System.Drawing.Point(420, 229)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(130, 90)
        Me.Pic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic11.TabIndex = 12
        Me.Pic11.TabStop = False
        '
        'Pic12
        '
        Me.Pic12.Image = My.Resources.Resources.uni
        Me.Pic12.Location = New System.Drawing.Point(12, 325)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(130, 90)
        Me.Pic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic12.TabIndex = 13
        Me.Pic12.TabStop = False
        '
        'Pic13
        '
        Me.Pic13.Image = My.Resources.Resources.uni
        Me.Pic13.Location = New System.Drawing.Point(148, 325)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(130, 90)
        Me.Pic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic13.TabIndex = 14
        Me.Pic13.TabStop = False
        '
        'Pic14
        '
        Me.Pic14.Image = My.Resources.Resources.uni
        Me.Pic14.Location = New System.Drawing.Point(284, 325)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(130, 90)
        Me.Pic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic14.TabIndex = 15
        Me.Pic14.TabStop = False
        '
        'Pic15
        '
        Me.Pic15.Image = My.Resources.Resources.uni
        Me.Pic15.Location = New System.Drawing.Point(420, 325)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(130, 90)
        Me.Pic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic15.TabIndex = 16
        Me.Pic15.TabStop = False
        '
        'CmdVorschau
        '
        Me.CmdVorschau.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdVorschau.Location = New System.Drawing.Point(12, 462)
        Me.CmdVorschau.Name = "CmdVorschau"
        Me.CmdVorschau.Size = New System.Drawing.Size(167, 44)
        Me.CmdVorschau.TabIndex = 0
        Me.CmdVorschau.Text = "CmdVorschau"
        Me.CmdVorschau.UseVisualStyleBackColor = True
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(12, 523)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(167, 44)
        Me.CmdNeu.TabIndex = 17
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'CmdAnleitung
        '
        Me.CmdAnleitung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnleitung.Location = New System.Drawing.Point(383, 462)
        Me.CmdAnleitung.Name = "CmdAnleitung"
        Me.CmdAnleitung.Size = New System.Drawing.Size(167, 44)
        Me.CmdAnleitung.TabIndex = 18
        Me.CmdAnleitung.Text = "CmdAnleitung"
        Me.CmdAnleitung.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(383, 523)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(167, 44)
        Me.CmdEnde.TabIndex = 19
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(16, 429)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 20
        Me.LblInfo.Text = "LblInfo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(332, 429)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 22)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Versuche:"
        '
        'LblVersuch
        '
        Me.LblVersuch.AutoSize = True
        Me.LblVersuch.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersuch.ForeColor = System.Drawing.Color.Red
        Me.LblVersuch.Location = New System.Drawing.Point(429, 422)
        Me.LblVersuch.Name = "LblVersuch"
        Me.LblVersuch.Size = New System.Drawing.Size(163, 32)
        Me.LblVersuch.TabIndex = 22
        Me.LblVersuch.Text = "LblVersuch"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        Me.PictureBox1.Location = New System.Drawing.Point(201, 454)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(166, 122)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(570, 579)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LblVersuch)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdAnleitung)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.CmdVorschau)
        Me.Controls.Add(Me.Pic15)
        Me.Controls.Add(Me.Pic14)
        Me.Controls.Add(Me.Pic13)
        Me.Controls.Add(Me.Pic12)
        Me.Controls.Add(Me.Pic11)
        Me.Controls.Add(Me.Pic8)
        Me.Controls.Add(Me.Pic10)
        Me.Controls.Add(Me.Pic9)
        Me.Controls.Add(Me.Pic7)
        Me.Controls.Add(Me.Pic6)
        Me.Controls.Add(Me.Pic5)
        Me.Controls.Add(Me.Pic4)
        Me.Controls.Add(Me.Pic3)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Pic0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Vorschau As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_neu As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuSound_An As ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As ToolStripMenuItem
    Friend WithEvents MnuInformationen As ToolStripMenuItem
    Friend WithEvents MnuInfo_allgemein As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer3 As Timer
    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents Pic12 As PictureBox
    Friend WithEvents Pic13 As PictureBox
    Friend WithEvents Pic14 As PictureBox
    Friend WithEvents Pic15 As PictureBox
    Friend WithEvents CmdVorschau As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdAnleitung As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblVersuch As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
